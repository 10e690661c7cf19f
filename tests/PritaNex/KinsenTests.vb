Imports PritaNex
Imports Xunit

Public Class KinsenTests

    <Fact>
    Public Sub TopListsTheLines()
        Using w As New WorkDir
            Databases.Make()
            Databases.Execute(Databases.Dir & "KinsenSekou.mdb", "INSERT INTO Master (LineName, ControlCode) VALUES ('線A', 'C1'), ('線B', 'C2')")
            Dim names As New List(Of String)
            Using a As New Answers(Sub(f As Form)
                                       Dim top As FrmKinsenTop = CType(f, FrmKinsenTop)
                                       For Each item As Object In top.lbxLineName.Items
                                           names.Add(top.lbxLineName.GetItemText(item))
                                       Next
                                       top.btnClose.PerformClick()
                                   End Sub)
                Using top As New FrmKinsenTop
                    top.ShowDialog()
                End Using
            End Using
            Assert.Equal({"線A", "線B"}, names)
        End Using
    End Sub

End Class

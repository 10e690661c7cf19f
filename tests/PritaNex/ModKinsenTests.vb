Imports PritaNex
Imports Xunit

''' <summary>The input rules of the 緊線 screens, in ModKinsen.</summary>
Public Class ModKinsenTests

    <Fact>
    Public Sub TextBoxRangeCheckKeepsValuesInsideAndClearsOthers()
        Dim tb As New TextBox_Cust
        Using a As New Answers()
            tb.Text = "10.0"
            Assert.True(ModKinsen.CheckValueScope(tb, "10.0", "2000.0", True))
            tb.Text = ""
            Assert.True(ModKinsen.CheckValueScope(tb, "10.0", "2000.0", True))
            tb.Text = "2000.1"
            Assert.False(ModKinsen.CheckValueScope(tb, "10.0", "2000.0", True))
            Assert.Equal("", tb.Text)
            tb.Text = "1000"
            Assert.False(ModKinsen.CheckValueScope(tb, "2", "999", False, True))
            Assert.Equal("1000", tb.Text)
            Assert.Equal({"入力値が範囲外です。範囲:10.0～2000.0", "入力値が範囲外です。範囲:2～999"}, a.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub StringRangeCheckRejectsWhatIsNoNumber()
        Using a As New Answers()
            Assert.True(ModKinsen.CheckValueScope("-500.0", "-500.0", "500.0"))
            Assert.False(ModKinsen.CheckValueScope("abc", "-500.0", "500.0"))
            Assert.False(ModKinsen.CheckValueScope("1.5", "2", "999", True))
            Assert.False(ModKinsen.CheckValueScope("1", "2", "999", True))
            Assert.Equal({"数値のみ入力してください。", "正の整数のみ入力してください。", "入力値が範囲外です。範囲:2～999"}, a.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub RoundingsGoUpDownAndHalfAwayFromZero()
        Assert.Equal(1.24D, ModKinsen.MyRoundUp(1.231D, 2))
        Assert.Equal(-1.24D, ModKinsen.MyRoundUp(-1.231D, 2))
        Assert.Equal(1.23D, ModKinsen.MyRoundDown(1.239D, 2))
        Assert.Equal(-1.23D, ModKinsen.MyRoundDown(-1.239D, 2))
        Assert.Equal(2.35D, ModKinsen.MyRound(2.345D, 2))
        Assert.Equal(2.34D, ModKinsen.MyRound(2.344D, 2))
        Assert.Equal(-2.35D, ModKinsen.MyRound(-2.345D, 2))
    End Sub

    <Fact>
    Public Sub RoundingTellsOnlyWhenItChangesTheValue()
        Using a As New Answers()
            Assert.Equal(1.3D, ModKinsen.MyRound(1.25D, 1, True, "L1"))
            Assert.Equal(1.2D, ModKinsen.MyRound(1.2D, 1, True, "L1"))
            Assert.Equal(1.2D, ModKinsen.MyRoundDown(1.25D, 1, True))
            Assert.Equal(1.3D, ModKinsen.MyRoundUp(1.21D, 1, True))
            Assert.Equal({"L1" & Environment.NewLine & "小数点【第2位】で四捨五入されます。",
                          "小数点【第2位】以下は切り捨てられます。",
                          "小数点【第2位】で切り上げられます。"}, a.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub DecimalPlacesCountTheFraction()
        Assert.Equal(0, ModKinsen.DecPointUC(3D))
        Assert.Equal(2, ModKinsen.DecPointUC(1.25D))
        Assert.Equal(2, ModKinsen.DecPointUC(-1.25D))
        Assert.Equal(2, ModKinsen.DecPointUC(Decimal.Parse("1.50", Globalization.CultureInfo.InvariantCulture)))
    End Sub

    <Fact>
    Public Sub FullWidthDigitsCountAsNumbersOnlyWhenAsked()
        Assert.Equal("1234567890", ModKinsen.NumHalfConvert("１２３４５６７８９０"))
        Assert.True(ModKinsen.NumberOf("１２．５".Replace("．", "."), True))
        Assert.False(ModKinsen.NumberOf("１２", False))
        Assert.False(ModKinsen.NumberOf("１２．５", True))
    End Sub

    <Fact>
    Public Sub ByteCountIsShiftJis()
        Assert.Equal(3, ModKinsen.StringByteReturn("Aあ"))
        Assert.Equal(2, ModKinsen.StringByteReturn("ｱｲ"))
        Assert.Equal(1.5F, ModKinsen.OverByteCount(10, 13))
        Assert.Equal(0F, ModKinsen.OverByteCount(10, 10))
    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgTettouJyoukenZu
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnClose = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Dim lblL6 As System.Windows.Forms.Label
        Dim lblL1 As System.Windows.Forms.Label
        Dim lblL2 As System.Windows.Forms.Label
        Dim lblL3 As System.Windows.Forms.Label
        Dim lblL4 As System.Windows.Forms.Label
        Dim lblB1 As System.Windows.Forms.Label
        Dim lblB2 As System.Windows.Forms.Label
        Dim lblB3 As System.Windows.Forms.Label
        Dim lblL5 As System.Windows.Forms.Label
        Dim lbl0 As System.Windows.Forms.Label
        Dim lblL7 As System.Windows.Forms.Label
        Dim lblGw As System.Windows.Forms.Label
        Dim lblC1 As System.Windows.Forms.Label
        Dim lblC2 As System.Windows.Forms.Label
        Dim lblC3 As System.Windows.Forms.Label
        lblL6 = New System.Windows.Forms.Label
        lblL1 = New System.Windows.Forms.Label
        lblL2 = New System.Windows.Forms.Label
        lblL3 = New System.Windows.Forms.Label
        lblL4 = New System.Windows.Forms.Label
        lblB1 = New System.Windows.Forms.Label
        lblB2 = New System.Windows.Forms.Label
        lblB3 = New System.Windows.Forms.Label
        lblL5 = New System.Windows.Forms.Label
        lbl0 = New System.Windows.Forms.Label
        lblL7 = New System.Windows.Forms.Label
        lblGw = New System.Windows.Forms.Label
        lblC1 = New System.Windows.Forms.Label
        lblC2 = New System.Windows.Forms.Label
        lblC3 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblL6
        '
        lblL6.AutoSize = True
        lblL6.BackColor = System.Drawing.Color.White
        lblL6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL6.Location = New System.Drawing.Point(40, 56)
        lblL6.Name = "lblL6"
        lblL6.Size = New System.Drawing.Size(24, 16)
        lblL6.TabIndex = 11
        lblL6.Text = "L6"
        '
        'lblL1
        '
        lblL1.AutoSize = True
        lblL1.BackColor = System.Drawing.Color.White
        lblL1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL1.Location = New System.Drawing.Point(210, 65)
        lblL1.Name = "lblL1"
        lblL1.Size = New System.Drawing.Size(24, 16)
        lblL1.TabIndex = 12
        lblL1.Text = "L1"
        '
        'lblL2
        '
        lblL2.AutoSize = True
        lblL2.BackColor = System.Drawing.Color.White
        lblL2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL2.Location = New System.Drawing.Point(210, 125)
        lblL2.Name = "lblL2"
        lblL2.Size = New System.Drawing.Size(24, 16)
        lblL2.TabIndex = 13
        lblL2.Text = "L2"
        '
        'lblL3
        '
        lblL3.AutoSize = True
        lblL3.BackColor = System.Drawing.Color.White
        lblL3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL3.Location = New System.Drawing.Point(210, 181)
        lblL3.Name = "lblL3"
        lblL3.Size = New System.Drawing.Size(24, 16)
        lblL3.TabIndex = 14
        lblL3.Text = "L3"
        '
        'lblL4
        '
        lblL4.AutoSize = True
        lblL4.BackColor = System.Drawing.Color.White
        lblL4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL4.Location = New System.Drawing.Point(210, 242)
        lblL4.Name = "lblL4"
        lblL4.Size = New System.Drawing.Size(24, 16)
        lblL4.TabIndex = 15
        lblL4.Text = "L4"
        '
        'lblB1
        '
        lblB1.AutoSize = True
        lblB1.BackColor = System.Drawing.Color.White
        lblB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblB1.Location = New System.Drawing.Point(308, 29)
        lblB1.Name = "lblB1"
        lblB1.Size = New System.Drawing.Size(24, 16)
        lblB1.TabIndex = 16
        lblB1.Text = "B1"
        '
        'lblB2
        '
        lblB2.AutoSize = True
        lblB2.BackColor = System.Drawing.Color.White
        lblB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblB2.Location = New System.Drawing.Point(308, 235)
        lblB2.Name = "lblB2"
        lblB2.Size = New System.Drawing.Size(24, 16)
        lblB2.TabIndex = 17
        lblB2.Text = "B2"
        '
        'lblB3
        '
        lblB3.AutoSize = True
        lblB3.BackColor = System.Drawing.Color.White
        lblB3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblB3.Location = New System.Drawing.Point(308, 278)
        lblB3.Name = "lblB3"
        lblB3.Size = New System.Drawing.Size(24, 16)
        lblB3.TabIndex = 18
        lblB3.Text = "B3"
        '
        'lblL5
        '
        lblL5.AutoSize = True
        lblL5.BackColor = System.Drawing.Color.White
        lblL5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL5.Location = New System.Drawing.Point(359, 136)
        lblL5.Name = "lblL5"
        lblL5.Size = New System.Drawing.Size(24, 16)
        lblL5.TabIndex = 19
        lblL5.Text = "L5"
        '
        'lbl0
        '
        lbl0.AutoSize = True
        lbl0.BackColor = System.Drawing.Color.White
        lbl0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbl0.Location = New System.Drawing.Point(414, 267)
        lbl0.Name = "lbl0"
        lbl0.Size = New System.Drawing.Size(16, 16)
        lbl0.TabIndex = 20
        lbl0.Text = "0"
        '
        'lblL7
        '
        lblL7.AutoSize = True
        lblL7.BackColor = System.Drawing.Color.White
        lblL7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblL7.Location = New System.Drawing.Point(261, 217)
        lblL7.Name = "lblL7"
        lblL7.Size = New System.Drawing.Size(24, 16)
        lblL7.TabIndex = 21
        lblL7.Text = "L7"
        '
        'lblGw
        '
        lblGw.AutoSize = True
        lblGw.BackColor = System.Drawing.Color.White
        lblGw.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGw.Location = New System.Drawing.Point(410, 30)
        lblGw.Name = "lblGw"
        lblGw.Size = New System.Drawing.Size(24, 16)
        lblGw.TabIndex = 22
        lblGw.Text = "GW"
        '
        'lblC1
        '
        lblC1.AutoSize = True
        lblC1.BackColor = System.Drawing.Color.White
        lblC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblC1.Location = New System.Drawing.Point(410, 85)
        lblC1.Name = "lblC1"
        lblC1.Size = New System.Drawing.Size(24, 16)
        lblC1.TabIndex = 23
        lblC1.Text = "C1"
        '
        'lblC2
        '
        lblC2.AutoSize = True
        lblC2.BackColor = System.Drawing.Color.White
        lblC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblC2.Location = New System.Drawing.Point(410, 142)
        lblC2.Name = "lblC2"
        lblC2.Size = New System.Drawing.Size(24, 16)
        lblC2.TabIndex = 24
        lblC2.Text = "C2"
        '
        'lblC3
        '
        lblC3.AutoSize = True
        lblC3.BackColor = System.Drawing.Color.White
        lblC3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblC3.Location = New System.Drawing.Point(410, 197)
        lblC3.Name = "lblC3"
        lblC3.Size = New System.Drawing.Size(24, 16)
        lblC3.TabIndex = 25
        lblC3.Text = "C3"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(380, 416)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = My.Resources.Resources.tettou
        Me.PictureBox1.Location = New System.Drawing.Point(24, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(416, 264)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(463, 410)
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(56, 296)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(352, 99)
        Me.RichTextBox1.TabIndex = 28
        Me.RichTextBox1.Text = "θ：線路水平角度　　　　　カーブ：カーブ方向" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "I1：碍子重量（若番側）　　　I2　：碍子重量（老番側）" & Global.Microsoft.VisualBasic.ChrW(10) & "Ｓ：径間長　　　　　　　　　Ｈ　：支持点高低差（下相）" & Global.Microsoft.VisualBasic.ChrW(10) & _
            "e ：偏心量" & Global.Microsoft.VisualBasic.ChrW(10) & "※ L5は自動計算（ L5 = L1 - L6 + L2 + L3 + L7 ）" & Global.Microsoft.VisualBasic.ChrW(10) & "※ I1、I2は弛度補正の碍子連" & _
            "落ち込み量計算時に使用"
        '
        'DlgTettouJyoukenZu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 443)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(lblC3)
        Me.Controls.Add(lblC2)
        Me.Controls.Add(lblC1)
        Me.Controls.Add(lblGw)
        Me.Controls.Add(lblL7)
        Me.Controls.Add(lbl0)
        Me.Controls.Add(lblL5)
        Me.Controls.Add(lblB3)
        Me.Controls.Add(lblB2)
        Me.Controls.Add(lblB1)
        Me.Controls.Add(lblL4)
        Me.Controls.Add(lblL3)
        Me.Controls.Add(lblL2)
        Me.Controls.Add(lblL1)
        Me.Controls.Add(lblL6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DlgTettouJyoukenZu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "鉄塔条件図"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class

Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナによって生成されたコード "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)

    End Sub

    ' Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。
    Friend WithEvents numUDDec As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private Sub InitializeComponent()
        Me.btnExit = New System.Windows.Forms.Button
        Me.groupBox2 = New System.Windows.Forms.GroupBox
        Me.numUDHex = New System.Windows.Forms.NumericUpDown
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.numUDDec = New System.Windows.Forms.NumericUpDown
        Me.groupBox2.SuspendLayout()
        CType(Me.numUDHex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox1.SuspendLayout()
        CType(Me.numUDDec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(188, 84)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(64, 24)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "終了(&X)"
        '
        'groupBox2
        '
        Me.groupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.numUDHex})
        Me.groupBox2.Location = New System.Drawing.Point(8, 60)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(172, 48)
        Me.groupBox2.TabIndex = 4
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "16進数(&H)"
        '
        'numUDHex
        '
        Me.numUDHex.Hexadecimal = True
        Me.numUDHex.Location = New System.Drawing.Point(12, 16)
        Me.numUDHex.Name = "numUDHex"
        Me.numUDHex.Size = New System.Drawing.Size(152, 19)
        Me.numUDHex.TabIndex = 0
        Me.numUDHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'groupBox1
        '
        Me.groupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.numUDDec})
        Me.groupBox1.Location = New System.Drawing.Point(8, 4)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(172, 48)
        Me.groupBox1.TabIndex = 3
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "10進数(&D)"
        '
        'numUDDec
        '
        Me.numUDDec.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.numUDDec.Location = New System.Drawing.Point(12, 20)
        Me.numUDDec.Name = "numUDDec"
        Me.numUDDec.Size = New System.Drawing.Size(152, 19)
        Me.numUDDec.TabIndex = 0
        Me.numUDDec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(260, 117)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnExit, Me.groupBox2, Me.groupBox1})
        Me.Name = "Form1"
        Me.Text = "HexDecVB"
        Me.groupBox2.ResumeLayout(False)
        CType(Me.numUDHex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        CType(Me.numUDDec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents numUDHex As System.Windows.Forms.NumericUpDown

#End Region

End Class

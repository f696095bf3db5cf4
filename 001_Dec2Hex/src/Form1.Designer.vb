Partial Class Form1
	Inherits System.Windows.Forms.Form

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	Private components As System.ComponentModel.IContainer

	'Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	Friend WithEvents btnExit As System.Windows.Forms.Button
	Friend WithEvents groupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents txtHex As System.Windows.Forms.TextBox
	Friend WithEvents groupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents txtDec As System.Windows.Forms.TextBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.btnExit = New System.Windows.Forms.Button
		Me.groupBox2 = New System.Windows.Forms.GroupBox
		Me.txtHex = New System.Windows.Forms.TextBox
		Me.groupBox1 = New System.Windows.Forms.GroupBox
		Me.txtDec = New System.Windows.Forms.TextBox
		Me.groupBox2.SuspendLayout()
		Me.groupBox1.SuspendLayout()
		Me.SuspendLayout()
		'
		'btnExit
		'
		Me.btnExit.Location = New System.Drawing.Point(144, 76)
		Me.btnExit.Name = "btnExit"
		Me.btnExit.Size = New System.Drawing.Size(64, 24)
		Me.btnExit.TabIndex = 8
		Me.btnExit.Text = "終了(&X)"
		'
		'groupBox2
		'
		Me.groupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtHex})
		Me.groupBox2.Location = New System.Drawing.Point(4, 56)
		Me.groupBox2.Name = "groupBox2"
		Me.groupBox2.Size = New System.Drawing.Size(132, 48)
		Me.groupBox2.TabIndex = 7
		Me.groupBox2.TabStop = False
		Me.groupBox2.Text = "16進数(&H)"
		'
		'txtHex
		'
		Me.txtHex.Location = New System.Drawing.Point(8, 20)
		Me.txtHex.Name = "txtHex"
		Me.txtHex.Size = New System.Drawing.Size(116, 19)
		Me.txtHex.TabIndex = 1
		Me.txtHex.Text = "txtHex"
		Me.txtHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'groupBox1
		'
		Me.groupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtDec})
		Me.groupBox1.Location = New System.Drawing.Point(4, 4)
		Me.groupBox1.Name = "groupBox1"
		Me.groupBox1.Size = New System.Drawing.Size(132, 44)
		Me.groupBox1.TabIndex = 6
		Me.groupBox1.TabStop = False
		Me.groupBox1.Text = "10進数(&D)"
		'
		'txtDec
		'
		Me.txtDec.Location = New System.Drawing.Point(8, 16)
		Me.txtDec.Name = "txtDec"
		Me.txtDec.Size = New System.Drawing.Size(116, 19)
		Me.txtDec.TabIndex = 1
		Me.txtDec.Text = "txtDec"
		Me.txtDec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Form1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.ClientSize = New System.Drawing.Size(216, 109)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnExit, Me.groupBox2, Me.groupBox1})
		Me.Name = "Form1"
		Me.Text = "Dec2Hex"
		Me.groupBox2.ResumeLayout(False)
		Me.groupBox1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
End Class

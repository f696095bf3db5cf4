''' <summary>
''' Converts numbers between a decimal box and a hexadecimal box. Leaving either box, or pressing
''' Enter in it, parses its trimmed, half-width text and rewrites the other box. A failed parse
''' shows a message and blanks the other box.
''' </summary>
Public Class Form1
	Private Const SIMPLE As Boolean = False

	Public Sub New()
		MyBase.New()

		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()

		'InitializeComponent() 呼び出しの後で初期化を追加します。

	End Sub

	Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		txtHex.Text = "0"
		txtDec.Text = "0"
	End Sub

	Private Sub txtHex_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHex.Leave
		UpdateDec()
	End Sub

	Private Sub txtDec_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDec.Leave
		UpdateHex()
	End Sub

	Private Sub txtHex_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHex.KeyDown
		If e.KeyCode.Equals(Keys.Enter) Then
			UpdateDec()
		End If
	End Sub

	Private Sub txtDec_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDec.KeyDown
		If e.KeyCode.Equals(Keys.Enter) Then
			UpdateHex()
		End If
	End Sub

	'10進数を16進数に変換
	Private Sub UpdateHex()
		Dim s As String = txtDec.Text.Trim
		Try
			Dim ws As String = StrConv(s, VbStrConv.Narrow) 'すべて半角にする
			' Format "X" writes negative values as 32-bit two's complement, so -1 becomes
			' FFFFFFFF.
			s = Integer.Parse(ws).ToString("X")
		Catch
			MessageBox.Show("10進数の値が不正です。" + ControlChars.Cr + s)
			s = ""
		Finally
			' Runs on success and failure alike, so bad input leaves the hex box empty.
			txtHex.Text = s
		End Try
	End Sub

	'16進数を10進数に変換
	Private Sub UpdateDec()
		Dim s As String = txtHex.Text.Trim
		Try
			Dim ws As String = StrConv(s, VbStrConv.Narrow) '半角にする
			' HexNumber accepts no sign or 0x prefix, and eight digits with the high bit set come
			' back negative, so FFFFFFFF gives -1.
			s = Integer.Parse(ws, Globalization.NumberStyles.HexNumber).ToString
		Catch
			MessageBox.Show("16進数の値が不正です。" + ControlChars.Cr + s)
			s = ""
		Finally
			txtDec.Text = s
		End Try
	End Sub

	Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
		Me.Close()
		Application.Exit()
	End Sub
End Class

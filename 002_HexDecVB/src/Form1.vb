Option Strict On

Public Class Form1

    Public Sub New()
        MyBase.New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        '  InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1)
    End Sub


    '**********************
    ' フォームLoadイベント
    '**********************
    Private Sub Form1_Load(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles MyBase.Load

        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle      'フォームの境界線
        ' Both boxes need the same range, because assigning a Value outside the other box's range
        ' throws, and the Long range, because the hex box shows Value as a Long.
        numUDHex.Maximum = Long.MaxValue
        numUDHex.Minimum = Long.MinValue
        numUDDec.Maximum = Long.MaxValue
        numUDDec.Minimum = Long.MinValue
        ' Hexadecimal changes only how Value is shown, so copying Value between the boxes is the
        ' whole conversion.
        numUDHex.Hexadecimal = True     '16進数
        numUDDec.Hexadecimal = False    '10進数
        numUDHex.TextAlign = HorizontalAlignment.Right      '右寄せ
        numUDDec.TextAlign = HorizontalAlignment.Right      '右寄せ

        '数字ボックスのバリデーションを行う
        numUDDec.CausesValidation = True
        numUDHex.CausesValidation = True

    End Sub


    '*********************
    ' 10進入力ボックス
    '*********************
    Private Sub numUDDec_ValueChanged(ByVal sender As Object, _
                                      ByVal e As System.EventArgs) Handles numUDDec.ValueChanged, numUDDec.Leave

        ' Assigning an equal Value raises no ValueChanged, so this handler and the hex one stop
        ' after one round. Leave is handled too, so typed text is copied when focus moves.
        numUDHex.Value = numUDDec.Value '10進の値を16進数ボックスへ
    End Sub


    '*********************
    ' 16進入力ボックス
    '*********************
    Private Sub numUDHex_ValueChanged(ByVal sender As Object, _
                                      ByVal e As System.EventArgs) Handles numUDHex.ValueChanged, numUDHex.Leave

        numUDDec.Value = numUDHex.Value '16進の値を10進数ボックスへ

    End Sub


    '*********************
    ' [終了]ボタン
    '*********************
    Private Sub btnExit_Click(ByVal sender As Object, _
                              ByVal e As System.EventArgs) Handles btnExit.Click

        Me.Close()      '現Formを閉じる
        Application.Exit()  'アプリケーションを終了する

    End Sub

End Class

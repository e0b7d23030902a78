''' <summary>
''' Estimates pi by Monte Carlo sampling: the start handler scatters random points over a 250-by-250
''' square drawn 50 pixels in from the form's corner, colours points inside the quarter circle of
''' radius 250 red and the rest sea green, and reports four times the inside fraction.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化処理はこの呼び出しの後で追加してください。

    End Sub

    <STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1)
    End Sub

    Private Sub StartButton_Click( _
                          ByVal sender As System.Object, _
                          ByVal e As System.EventArgs _
                          ) Handles StartButton.Click

        Dim mypaint As System.Drawing.Graphics
        'Graphics  オブジェクトを生成
        mypaint = Me.CreateGraphics
        'ブラシオブジェクトの作成
        Dim myBrush1 As New SolidBrush(Color.Red)
        Dim myBrush2 As New SolidBrush(Color.SeaGreen)

        Dim allarea As Integer, t As Integer, i As Integer, j As Integer

        Dim incircle As Integer, paiall As Double

        Dim count As Integer, bunbo As Integer, pai As Double

        Dim n As Integer, m As Integer
        n = Val(NumericUpDown.Text)
        count = 20

        ' The / gives a Double that is rounded into the Integer, so n = 1000 gives 50 points per
        ' batch, and the total sampled is m × 20 rather than exactly n.
        m = n / count
        Dim x As Integer, y As Integer

        '画面消去
        Me.Refresh()

        For t = 1 To count
            For i = 1 To m
                x = Int(Rnd() * 250)
                y = Int(Rnd() * 250)
                ' The coordinates run from 0 to 249, and points exactly on the arc count as
                ' inside.
                If x ^ 2 + y ^ 2 <= 250 ^ 2 Then
                    incircle = incircle + 1
                    allarea = allarea + 1
                    mypaint.FillRectangle(myBrush1, x + 50, y + 50, 1, 1)
                End If

                If x ^ 2 + y ^ 2 > 250 ^ 2 Then
                    mypaint.FillRectangle(myBrush2, x + 50, y + 50, 1, 1)
                End If
            Next i

            j = j + 1
            paiall = incircle * 4 / m
            bunbo = bunbo + m
            ' allarea and bunbo are never reset, so this is a cumulative estimate; for example, 79
            ' inside out of 100 gives 3.16.
            pai = allarea * 4 / bunbo
            incircle = 0
            paiall = 0
        Next t
        Paitotal.Text = Format(pai, "#.######")
        mypaint.Dispose()
        myBrush1.Dispose()
        myBrush2.Dispose()
    End Sub

    Private Sub StopButton_Click( _
                     ByVal sender As System.Object, _
                     ByVal e As System.EventArgs _
                     ) Handles StopButton.Click
        Me.Close()
    End Sub


End Class

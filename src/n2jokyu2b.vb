''' <summary>
''' Shows a four-character code cut from a random number, and on every move of this form checks
''' where it and n2jokyu2a sit relative to a screen point derived from n2jokyu2's Label1. The result
''' is written into n2jokyu2's Button2 text, and the second check reads that text back, so Button1
''' is enabled only when both forms are in range.
''' </summary>
Public Class n2jokyu2b
    Dim rnd = New System.Random()
    Dim intresult = rnd.next(10000, 20000)

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub
    Dim x As Integer
    Dim y As Integer
    Dim x1 As Integer
    Dim y1 As Integer
    Dim x2 As Integer
    Dim y2 As Integer
    Private Sub n2jokyu2b_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Str puts a leading space before non-negative numbers, so 12345 becomes " 12345" and
        ' Substring(2, 4) gives "2345".
        Label2.Text = Str(intresult).Substring(2, 4)
    End Sub

    Private Sub n2jokyu2b_Move(sender As Object, e As EventArgs) Handles Me.Move

        ' Adds border and caption sizes plus 4 to turn Label1's client position into an
        ' approximate screen position.
        x = n2jokyu2.Left + n2jokyu2.Label1.Left + (SystemInformation.HorizontalResizeBorderThickness + 4)
        y = n2jokyu2.Top + n2jokyu2.Label1.Top + (SystemInformation.CaptionHeight + SystemInformation.HorizontalResizeBorderThickness + 4)
        x1 = n2jokyu2a.Left
        y1 = n2jokyu2a.Top
        x2 = Me.Left
        y2 = Me.Top


        ' n2jokyu2a's corner must lie 0 to 10 pixels right of and below the point; for x = 100, x1
        ' may be 100 to 110.
        If x <= x1 And x >= x1 - 10 And y <= y1 And y >= y1 - 10 Then
            n2jokyu2.Button2.Text = "押せ"
        Else
            n2jokyu2.Button2.Text = "押すな"
        End If
        ' This form gets a wider 0 to 30 pixel window, and the check depends on the text set just
        ' above.
        If x <= x2 And x >= x2 - 30 And y <= y2 And y >= y2 - 30 And n2jokyu2.Button2.Text = "押せ" Then
            n2jokyu2.Button1.Enabled = True
        Else
            n2jokyu2.Button1.Enabled = False
        End If
    End Sub
End Class

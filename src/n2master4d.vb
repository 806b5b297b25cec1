''' <summary>
''' Lets the user pick one letter for n2master4.Button1. On load it shows the button's text after
''' its first three characters, and each A–Z key press replaces that part. Closing the form unchecks
''' n2master4.CheckBox4.
''' </summary>
Public Class n2master4d
    Dim keyCode As Integer

    Private Sub n2master4d_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        n2master4.CheckBox4.Checked = False
    End Sub

    Private Sub n2master4d_KeyDown(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Me.KeyDown

        keyCode = e.KeyCode

        ' Letter keys report uppercase codes, so pressing q gives 81, shown as Q. Other keys are
        ' ignored.
        If (keyCode >= Asc("A")) And (keyCode <= Asc("Z")) Then
            Label1.Text = Chr(keyCode)
            ' The button text needs at least three characters here.
            n2master4.Button1.Text = n2master4.Button1.Text.Substring(0, 3) + Label1.Text
        End If

    End Sub

    Private Sub n2master4d_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 3 onward is the part the key handler replaces.
        Label1.Text = n2master4.Button1.Text.Substring(3)
    End Sub
End Class

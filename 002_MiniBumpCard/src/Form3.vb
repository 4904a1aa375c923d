''' <summary>
''' Window opened by How To Play; its Close button closes it.
''' </summary>
Public Class Form3

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class

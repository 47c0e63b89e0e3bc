''' <summary>
''' Closes itself when the OK button's Click event fires, by calling Close.
''' </summary>
Public Class About

    Private Sub AboutOkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutOkBtn.Click
        Me.Close()
    End Sub
End Class

''' <summary>
''' Confirmation dialog: Cancel closes only this form, Don't Save ends the program at once, and Save
''' and Exit calls base.writealloptions before ending.
''' </summary>
Public Class areyousure

    Private Sub AreYouSureCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreYouSureCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the whole application immediately, not just this dialog.
    ''' </summary>
    Private Sub AreYouSureDontSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreYouSureDontSave.Click
        End
    End Sub

    Private Sub AreYouSureSaveExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreYouSureSaveExit.Click
        ' The write must come before End, because nothing after End runs.
        base.writealloptions()
        End
    End Sub

    Private Sub areyousure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class

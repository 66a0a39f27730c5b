''' <summary>
''' Confirmation dialog with three buttons that each close it: cancel leaves freeplayparams showing,
''' don't-save hides it, and save-and-exit first calls its two save routines.
''' </summary>
Public Class areyousureparams

    Private Sub AreYouSureCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreYouSureCancel.Click
        ' Only this dialog closes; freeplayparams stays visible.
        Me.Close()
    End Sub

    Private Sub AreYouSureDontSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreYouSureDontSave.Click
        Me.Close()
        freeplayparams.Hide()
    End Sub

    Private Sub AreYouSureSaveExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreYouSureSaveExit.Click
        ' Both save routines run before either form is closed or hidden.
        freeplayparams.savechanges()
        freeplayparams.savechanges_d()
        Me.Close()
        freeplayparams.Hide()
    End Sub

End Class

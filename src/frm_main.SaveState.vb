' Persists state by calling mod_General.saveState whenever this form's Disposed event fires.
Partial Public Class frm_main
    Inherits System.Windows.Forms.Form

    Private Sub frm_sipss_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Call mod_General.saveState()
    End Sub

End Class

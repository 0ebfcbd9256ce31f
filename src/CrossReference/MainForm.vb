Namespace CrossReference
Public Class MainForm

    Private Sub LinkRestoreButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LinkRestoreButton.Click
        ' Each button runs its module routine directly on the UI thread, so the form waits until
        ' the routine returns.
        Set_HyperLinks()
    End Sub

    Private Sub CrossReferenceButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CrossReferenceButton.Click
        Update_CrossReference()
    End Sub

End Class
End Namespace

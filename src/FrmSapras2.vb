''' <summary>
''' Page "C." of the Sapras chain, between FrmSapras1 (B) and FrmSapras3 (D). The code names no
''' columns for this page, so it only navigates and saves nothing.
''' </summary>
Public Class FrmSapras2
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
        FrmSapras1.MdiParent = MDIMain
        FrmSapras1.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        FrmSapras3.MdiParent = MDIMain
        FrmSapras3.Show()
    End Sub
End Class

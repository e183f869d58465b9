Option Explicit On

''' <summary>
''' Asks for the device ID (0 to 15) before frmMain opens the device. Only OK writes gDevID.
''' </summary>
Public Class dlgSetID

    Private Sub dlgSetID_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbDevID.SelectedIndex = gDevID
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        gDevID = CShort(cmbDevID.SelectedIndex)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class

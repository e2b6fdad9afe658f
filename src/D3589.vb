''' <summary>
''' The main window. Its write boxes hold the register values as two hex digits; the user may
''' edit them, and the Advanced Settings dialog reads and changes single bits of them.
''' </summary>
Public Class D3589

    ''' <summary>
    ''' Shows the dialog's default instance. Its OK hides it, so a later click shows the same
    ''' instance with its controls as they were left.
    ''' </summary>
    Private Sub cmdAdvancedSettings_Click(sender As System.Object, e As System.EventArgs) Handles cmdAdvancedSettings.Click
        AdvancedSettingsForm.Show()
    End Sub
End Class

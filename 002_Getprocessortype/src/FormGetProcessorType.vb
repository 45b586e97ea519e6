''' <summary>
''' Shows the PROCESSOR_IDENTIFIER environment variable in a message box when button1 is clicked.
''' </summary>
Public Class FormGetProcessorType
    Private Sub button1_Click(sender As Object, e As EventArgs) Handles button1.Click
        ' An unset variable returns Nothing, so the box shows empty text.
        MessageBox.Show(Environment.GetEnvironmentVariable("PROCESSOR_IDENTIFIER"))
    End Sub
End Class

''' <summary>
''' The main window: cm is the serial line to the unit, opened on the port named by the
''' first command-line argument.
''' </summary>
Public Class main

    Private Sub main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Application.CommandLineArgs.Count > 0 Then cm.PortName = My.Application.CommandLineArgs(0)
        cm.Open()
    End Sub

    Private Sub cmdCalibrate_Click(sender As Object, e As EventArgs) Handles cmdCalibrate.Click
        calibrate.ShowDialog()
    End Sub

End Class

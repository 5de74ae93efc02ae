Imports System.IO
Imports Xunit

Public Class CalibrateTest

    <Fact>
    Public Sub StepButtonsWriteTheirCommandsToTheUnit()
        ' A unique temporary path keeps concurrent runs from sharing one pseudo-terminal link.
        Dim port = Path.Combine(Path.GetTempPath(), "thermidaq-" & Guid.NewGuid().ToString("N"))
        ' socat links a raw, non-echoing pseudo-terminal at that path and copies what arrives
        ' one-way to its output; -T 5 ends it after five idle seconds.
        Dim unit = Process.Start(New ProcessStartInfo("socat", "-T 5 -u pty,raw,echo=0,link=" & port & " -") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        Try
            ' Waits up to five seconds (50 × 100 ms) for the link to appear.
            For tries = 1 To 50
                If File.Exists(port) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Dim forms = Global.ThermiDAQ.My.MyProject.Forms
            forms.main.cm.PortName = port
            forms.main.cm.Open()
            forms.calibrate.Show()
            forms.calibrate.cmdInc1.PerformClick()
            forms.calibrate.cmdDec1.PerformClick()
            forms.calibrate.cmdInc2.PerformClick()
            forms.calibrate.cmdDec2.PerformClick()

            ' Sixteen characters hold the four expected four-character commands, each three
            ' characters plus CR.
            Dim received = New Char(15) {}
            Dim count = 0
            Do While count < received.Length
                Dim n = unit.StandardOutput.Read(received, count, received.Length - count)
                ' A zero read means socat has exited, so only the partial text gets compared.
                If n = 0 Then Exit Do
                count += n
            Loop
            Assert.Equal("!A+" & vbCr & "!A-" & vbCr & "!B+" & vbCr & "!B-" & vbCr, New String(received, 0, count))
        Finally
            If Not unit.HasExited Then unit.Kill()
        End Try
    End Sub

End Class

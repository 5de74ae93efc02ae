''' <summary>
''' Four button handlers each write one fixed command through main.cm, ended by a carriage return:
''' "!A+" or "!A-" for the first pair, "!B+" or "!B-" for the second, keeping no state between
''' clicks.
''' </summary>
Public Class calibrate

    Private Sub cmdInc1_Click(sender As Object, e As EventArgs) Handles cmdInc1.Click
        main.cm.Write("!A+" + vbCr)
    End Sub

    Private Sub cmdDec1_Click(sender As Object, e As EventArgs) Handles cmdDec1.Click
        main.cm.Write("!A-" + vbCr)
    End Sub

    Private Sub cmdInc2_Click(sender As Object, e As EventArgs) Handles cmdInc2.Click
        main.cm.Write("!B+" + vbCr)
    End Sub

    Private Sub cmdDec2_Click(sender As Object, e As EventArgs) Handles cmdDec2.Click
        main.cm.Write("!B-" + vbCr)
    End Sub

End Class

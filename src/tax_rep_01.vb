''' <summary>
''' Handles its own BeforePrint event with an empty handler, so nothing changes before printing.
''' </summary>
Public Class tax_rep_01

    Private Sub tax_rep_01_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

    End Sub
End Class

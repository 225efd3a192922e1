''' <summary>
''' Starts the message loop with frmReportadeador as the main form, and offers a separate call that
''' shows that form.
''' </summary>
Module main
    Sub MostrarReportadeador()
        frmReportadeador.Show()
    End Sub

    Sub Main()
        Application.Run(frmReportadeador)
    End Sub
End Module

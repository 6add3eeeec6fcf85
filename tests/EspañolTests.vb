''' <summary>
''' Pins a sample of Spanish resource strings to their exact text, including GroupBox2's leading
''' space and trailing colon.
''' </summary>
Public Class EspañolTests

    <Fact>
    Public Sub PropertiesReturnTheirSpanishText()
        Assert.Equal("Abrir", My.Resources.Español.cmdAbrir)
        Assert.Equal(" Reportes Fiscales (X - Z):", My.Resources.Español.GroupBox2)
        Assert.Equal("Imprimir Reporte X e Impresión Fiscal", My.Resources.Español.BtnImprimirX)
        Assert.Equal("Puerto cerrado", My.Resources.Español.PuertoCerrado)
    End Sub
End Class

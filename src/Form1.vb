''' <summary>
''' Replaces the designer captions of the main form's menu items, group boxes, labels and buttons
''' with strings from the Spanish resource set when the form loads. Each control's Text is read from
''' the Español resource property with the same name as the control, so the two lists must be kept
''' in step. The assignments are independent of one another, so their order has no effect on the
''' result.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Load runs before the form is first shown, so the user never sees the designer captions.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' To localise a new control, add a resource string named exactly like it and an assignment
        ' here; referring to a resource property that does not exist fails at compile time.
        IdiomaToolStripMenuItem.Text = My.Resources.Español.IdiomaToolStripMenuItem
        AcercaDeToolStripMenuItem.Text = My.Resources.Español.AcercaDeToolStripMenuItem
        GroupBox4.Text = My.Resources.Español.GroupBox4
        cmdAbrir.Text = My.Resources.Español.cmdAbrir
        cmdCerrar.Text = My.Resources.Español.cmdCerrar
        GroupBox1.Text = My.Resources.Español.GroupBox1
        Label1.Text = My.Resources.Español.Label1
        Label2.Text = My.Resources.Español.Label2
        GroupBox2.Text = My.Resources.Español.GroupBox2
        BtnReporteX.Text = My.Resources.Español.BtnReporteX
        BtnImprimirX.Text = My.Resources.Español.BtnImprimirX
        cmdPrintZReport.Text = My.Resources.Español.cmdPrintZReport
        cmdPrintZReportNumero.Text = My.Resources.Español.cmdPrintZReportNumero
        cmdUltimoZ.Text = My.Resources.Español.cmdUltimoZ
        BtnZFecha.Text = My.Resources.Español.BtnZFecha
        BtnZRango.Text = My.Resources.Español.BtnZRango
        BtnPrintZFechas.Text = My.Resources.Español.BtnPrintZFechas
        GroupBox3.Text = My.Resources.Español.GroupBox3
        cmdExtFacturas.Text = My.Resources.Español.cmdExtFacturas
        cmdRimpFacturas.Text = My.Resources.Español.cmdRimpFacturas
        cmdS1Archivo.Text = My.Resources.Español.cmdS1Archivo
        cmdStatus.Text = My.Resources.Español.cmdStatus
        cmdConexion.Text = My.Resources.Español.cmdConexion
        cmdEnviar.Text = My.Resources.Español.cmdEnviar
        cmdEnviarArchivo.Text = My.Resources.Español.cmdEnviarArchivo
        cmdImpFactura.Text = My.Resources.Español.cmdImpFactura
        cmdImpFactCustom.Text = My.Resources.Español.cmdImpFactCustom
        cmdImpNotaCredito.Text = My.Resources.Español.cmdImpNotaCredito
        cmdImpNotaDebito.Text = My.Resources.Español.cmdImpNotaDebito
        cmdImpDNF.Text = My.Resources.Español.cmdImpDNF
        cmdGaveta.Text = My.Resources.Español.cmdGaveta
        cmdModeloPais.Text = My.Resources.Español.cmdModeloPais
        btnGuardarStatus.Text = My.Resources.Español.btnGuardarStatus
        btnGuardarRep.Text = My.Resources.Español.btnGuardarRep
        ' Group boxes five to nine get their titles last; like every caption above, each one comes
        ' from the resource with the control's own name.
        GroupBox5.Text = My.Resources.Español.GroupBox5
        GroupBox6.Text = My.Resources.Español.GroupBox6
        GroupBox7.Text = My.Resources.Español.GroupBox7
        GroupBox8.Text = My.Resources.Español.GroupBox8
        GroupBox9.Text = My.Resources.Español.GroupBox9
    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New MenuStrip()
        Me.IdiomaToolStripMenuItem = New ToolStripMenuItem()
        Me.AcercaDeToolStripMenuItem = New ToolStripMenuItem()
        Me.GroupBox4 = New GroupBox()
        Me.cmdAbrir = New Button()
        Me.cmdCerrar = New Button()
        Me.GroupBox1 = New GroupBox()
        Me.Label1 = New Label()
        Me.Label2 = New Label()
        Me.GroupBox2 = New GroupBox()
        Me.BtnReporteX = New Button()
        Me.BtnImprimirX = New Button()
        Me.cmdPrintZReport = New Button()
        Me.cmdPrintZReportNumero = New Button()
        Me.cmdUltimoZ = New Button()
        Me.BtnZFecha = New Button()
        Me.BtnZRango = New Button()
        Me.BtnPrintZFechas = New Button()
        Me.GroupBox3 = New GroupBox()
        Me.cmdExtFacturas = New Button()
        Me.cmdRimpFacturas = New Button()
        Me.cmdS1Archivo = New Button()
        Me.cmdStatus = New Button()
        Me.cmdConexion = New Button()
        Me.cmdEnviar = New Button()
        Me.cmdEnviarArchivo = New Button()
        Me.cmdImpFactura = New Button()
        Me.cmdImpFactCustom = New Button()
        Me.cmdImpNotaCredito = New Button()
        Me.cmdImpNotaDebito = New Button()
        Me.cmdImpDNF = New Button()
        Me.cmdGaveta = New Button()
        Me.cmdModeloPais = New Button()
        Me.btnGuardarStatus = New Button()
        Me.btnGuardarRep = New Button()
        Me.GroupBox5 = New GroupBox()
        Me.GroupBox6 = New GroupBox()
        Me.GroupBox7 = New GroupBox()
        Me.GroupBox8 = New GroupBox()
        Me.GroupBox9 = New GroupBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        Me.MenuStrip1.Items.AddRange(New ToolStripItem() {Me.IdiomaToolStripMenuItem, Me.AcercaDeToolStripMenuItem})
        Me.MenuStrip1.Location = New Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New Size(992, 24)
        Me.IdiomaToolStripMenuItem.Name = "IdiomaToolStripMenuItem"
        Me.AcercaDeToolStripMenuItem.Name = "AcercaDeToolStripMenuItem"
        Me.GroupBox4.Controls.Add(Me.cmdAbrir)
        Me.GroupBox4.Controls.Add(Me.cmdCerrar)
        Me.GroupBox4.Location = New Point(12, 30)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New Size(360, 64)
        Me.cmdAbrir.Location = New Point(10, 20)
        Me.cmdAbrir.Name = "cmdAbrir"
        Me.cmdAbrir.Size = New Size(160, 32)
        Me.cmdCerrar.Location = New Point(185, 20)
        Me.cmdCerrar.Name = "cmdCerrar"
        Me.cmdCerrar.Size = New Size(160, 32)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New Point(12, 100)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New Size(360, 64)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(10, 20)
        Me.Label1.Name = "Label1"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.GroupBox2.Controls.Add(Me.BtnReporteX)
        Me.GroupBox2.Controls.Add(Me.BtnImprimirX)
        Me.GroupBox2.Controls.Add(Me.cmdPrintZReport)
        Me.GroupBox2.Controls.Add(Me.cmdPrintZReportNumero)
        Me.GroupBox2.Controls.Add(Me.cmdUltimoZ)
        Me.GroupBox2.Controls.Add(Me.BtnZFecha)
        Me.GroupBox2.Controls.Add(Me.BtnZRango)
        Me.GroupBox2.Controls.Add(Me.BtnPrintZFechas)
        Me.GroupBox2.Location = New Point(12, 170)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New Size(360, 214)
        Me.BtnReporteX.Location = New Point(10, 20)
        Me.BtnReporteX.Name = "BtnReporteX"
        Me.BtnReporteX.Size = New Size(170, 40)
        Me.BtnImprimirX.Location = New Point(185, 20)
        Me.BtnImprimirX.Name = "BtnImprimirX"
        Me.BtnImprimirX.Size = New Size(170, 40)
        Me.cmdPrintZReport.Location = New Point(10, 66)
        Me.cmdPrintZReport.Name = "cmdPrintZReport"
        Me.cmdPrintZReport.Size = New Size(170, 40)
        Me.cmdPrintZReportNumero.Location = New Point(185, 66)
        Me.cmdPrintZReportNumero.Name = "cmdPrintZReportNumero"
        Me.cmdPrintZReportNumero.Size = New Size(170, 40)
        Me.cmdUltimoZ.Location = New Point(10, 112)
        Me.cmdUltimoZ.Name = "cmdUltimoZ"
        Me.cmdUltimoZ.Size = New Size(170, 40)
        Me.BtnZFecha.Location = New Point(185, 112)
        Me.BtnZFecha.Name = "BtnZFecha"
        Me.BtnZFecha.Size = New Size(170, 40)
        Me.BtnZRango.Location = New Point(10, 158)
        Me.BtnZRango.Name = "BtnZRango"
        Me.BtnZRango.Size = New Size(170, 40)
        Me.BtnPrintZFechas.Location = New Point(185, 158)
        Me.BtnPrintZFechas.Name = "BtnPrintZFechas"
        Me.BtnPrintZFechas.Size = New Size(170, 40)
        Me.GroupBox3.Controls.Add(Me.cmdExtFacturas)
        Me.GroupBox3.Controls.Add(Me.cmdRimpFacturas)
        Me.GroupBox3.Controls.Add(Me.cmdS1Archivo)
        Me.GroupBox3.Location = New Point(12, 390)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New Size(360, 122)
        Me.cmdExtFacturas.Location = New Point(10, 20)
        Me.cmdExtFacturas.Name = "cmdExtFacturas"
        Me.cmdExtFacturas.Size = New Size(170, 40)
        Me.cmdRimpFacturas.Location = New Point(185, 20)
        Me.cmdRimpFacturas.Name = "cmdRimpFacturas"
        Me.cmdRimpFacturas.Size = New Size(170, 40)
        Me.cmdS1Archivo.Location = New Point(10, 66)
        Me.cmdS1Archivo.Name = "cmdS1Archivo"
        Me.cmdS1Archivo.Size = New Size(170, 40)
        Me.cmdStatus.Location = New Point(384, 36)
        Me.cmdStatus.Name = "cmdStatus"
        Me.cmdStatus.Size = New Size(170, 40)
        Me.cmdConexion.Location = New Point(560, 36)
        Me.cmdConexion.Name = "cmdConexion"
        Me.cmdConexion.Size = New Size(170, 40)
        Me.cmdEnviar.Location = New Point(384, 82)
        Me.cmdEnviar.Name = "cmdEnviar"
        Me.cmdEnviar.Size = New Size(170, 40)
        Me.cmdEnviarArchivo.Location = New Point(560, 82)
        Me.cmdEnviarArchivo.Name = "cmdEnviarArchivo"
        Me.cmdEnviarArchivo.Size = New Size(170, 40)
        Me.cmdImpFactura.Location = New Point(384, 128)
        Me.cmdImpFactura.Name = "cmdImpFactura"
        Me.cmdImpFactura.Size = New Size(170, 40)
        Me.cmdImpFactCustom.Location = New Point(560, 128)
        Me.cmdImpFactCustom.Name = "cmdImpFactCustom"
        Me.cmdImpFactCustom.Size = New Size(170, 40)
        Me.cmdImpNotaCredito.Location = New Point(384, 174)
        Me.cmdImpNotaCredito.Name = "cmdImpNotaCredito"
        Me.cmdImpNotaCredito.Size = New Size(170, 40)
        Me.cmdImpNotaDebito.Location = New Point(560, 174)
        Me.cmdImpNotaDebito.Name = "cmdImpNotaDebito"
        Me.cmdImpNotaDebito.Size = New Size(170, 40)
        Me.cmdImpDNF.Location = New Point(384, 220)
        Me.cmdImpDNF.Name = "cmdImpDNF"
        Me.cmdImpDNF.Size = New Size(170, 40)
        Me.cmdGaveta.Location = New Point(560, 220)
        Me.cmdGaveta.Name = "cmdGaveta"
        Me.cmdGaveta.Size = New Size(170, 40)
        Me.cmdModeloPais.Location = New Point(384, 266)
        Me.cmdModeloPais.Name = "cmdModeloPais"
        Me.cmdModeloPais.Size = New Size(170, 40)
        Me.btnGuardarStatus.Location = New Point(560, 266)
        Me.btnGuardarStatus.Name = "btnGuardarStatus"
        Me.btnGuardarStatus.Size = New Size(170, 40)
        Me.btnGuardarRep.Location = New Point(384, 312)
        Me.btnGuardarRep.Name = "btnGuardarRep"
        Me.btnGuardarRep.Size = New Size(170, 40)
        Me.GroupBox5.Location = New Point(740, 30)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New Size(240, 90)
        Me.GroupBox6.Location = New Point(740, 126)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New Size(240, 90)
        Me.GroupBox7.Location = New Point(740, 222)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New Size(240, 90)
        Me.GroupBox8.Location = New Point(740, 318)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New Size(240, 90)
        Me.GroupBox9.Location = New Point(740, 414)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New Size(240, 90)
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(992, 524)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.btnGuardarRep)
        Me.Controls.Add(Me.btnGuardarStatus)
        Me.Controls.Add(Me.cmdModeloPais)
        Me.Controls.Add(Me.cmdGaveta)
        Me.Controls.Add(Me.cmdImpDNF)
        Me.Controls.Add(Me.cmdImpNotaDebito)
        Me.Controls.Add(Me.cmdImpNotaCredito)
        Me.Controls.Add(Me.cmdImpFactCustom)
        Me.Controls.Add(Me.cmdImpFactura)
        Me.Controls.Add(Me.cmdEnviarArchivo)
        Me.Controls.Add(Me.cmdEnviar)
        Me.Controls.Add(Me.cmdConexion)
        Me.Controls.Add(Me.cmdStatus)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents IdiomaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AcercaDeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents cmdAbrir As Button
    Friend WithEvents cmdCerrar As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents BtnReporteX As Button
    Friend WithEvents BtnImprimirX As Button
    Friend WithEvents cmdPrintZReport As Button
    Friend WithEvents cmdPrintZReportNumero As Button
    Friend WithEvents cmdUltimoZ As Button
    Friend WithEvents BtnZFecha As Button
    Friend WithEvents BtnZRango As Button
    Friend WithEvents BtnPrintZFechas As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents cmdExtFacturas As Button
    Friend WithEvents cmdRimpFacturas As Button
    Friend WithEvents cmdS1Archivo As Button
    Friend WithEvents cmdStatus As Button
    Friend WithEvents cmdConexion As Button
    Friend WithEvents cmdEnviar As Button
    Friend WithEvents cmdEnviarArchivo As Button
    Friend WithEvents cmdImpFactura As Button
    Friend WithEvents cmdImpFactCustom As Button
    Friend WithEvents cmdImpNotaCredito As Button
    Friend WithEvents cmdImpNotaDebito As Button
    Friend WithEvents cmdImpDNF As Button
    Friend WithEvents cmdGaveta As Button
    Friend WithEvents cmdModeloPais As Button
    Friend WithEvents btnGuardarStatus As Button
    Friend WithEvents btnGuardarRep As Button
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents GroupBox9 As GroupBox

End Class

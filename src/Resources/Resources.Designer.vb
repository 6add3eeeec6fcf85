Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Class Español

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VB.NET_Demo.Español", GetType(Español).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Acerca de.
        '''</summary>
        Friend Shared ReadOnly Property AcercaDeToolStripMenuItem() As String
            Get
                Return ResourceManager.GetString("AcercaDeToolStripMenuItem", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Guardar Reporte en Archivo TXT.
        '''</summary>
        Friend Shared ReadOnly Property btnGuardarRep() As String
            Get
                Return ResourceManager.GetString("btnGuardarRep", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Guardar Status en Archivo TXT.
        '''</summary>
        Friend Shared ReadOnly Property btnGuardarStatus() As String
            Get
                Return ResourceManager.GetString("btnGuardarStatus", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Imprimir Reporte X e Impresión Fiscal.
        '''</summary>
        Friend Shared ReadOnly Property BtnImprimirX() As String
            Get
                Return ResourceManager.GetString("BtnImprimirX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Impresión Fiscal Reporte Z de Fechas.
        '''</summary>
        Friend Shared ReadOnly Property BtnPrintZFechas() As String
            Get
                Return ResourceManager.GetString("BtnPrintZFechas", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Imprimir Reporte X.
        '''</summary>
        Friend Shared ReadOnly Property BtnReporteX() As String
            Get
                Return ResourceManager.GetString("BtnReporteX", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Reporte Z por Fechas.
        '''</summary>
        Friend Shared ReadOnly Property BtnZFecha() As String
            Get
                Return ResourceManager.GetString("BtnZFecha", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Reporte Z por Rango de Fechas.
        '''</summary>
        Friend Shared ReadOnly Property BtnZRango() As String
            Get
                Return ResourceManager.GetString("BtnZRango", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Abrir.
        '''</summary>
        Friend Shared ReadOnly Property cmdAbrir() As String
            Get
                Return ResourceManager.GetString("cmdAbrir", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Cerrar.
        '''</summary>
        Friend Shared ReadOnly Property cmdCerrar() As String
            Get
                Return ResourceManager.GetString("cmdCerrar", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Conexion (Enviar).
        '''</summary>
        Friend Shared ReadOnly Property cmdConexion() As String
            Get
                Return ResourceManager.GetString("cmdConexion", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Enviar.
        '''</summary>
        Friend Shared ReadOnly Property cmdEnviar() As String
            Get
                Return ResourceManager.GetString("cmdEnviar", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Enviar Archivo a Impresora Fiscal.
        '''</summary>
        Friend Shared ReadOnly Property cmdEnviarArchivo() As String
            Get
                Return ResourceManager.GetString("cmdEnviarArchivo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Trasmitir Facturas (Por Rango).
        '''</summary>
        Friend Shared ReadOnly Property cmdExtFacturas() As String
            Get
                Return ResourceManager.GetString("cmdExtFacturas", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Abrir Gaveta.
        '''</summary>
        Friend Shared ReadOnly Property cmdGaveta() As String
            Get
                Return ResourceManager.GetString("cmdGaveta", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Imprimir Documento no Fiscal.
        '''</summary>
        Friend Shared ReadOnly Property cmdImpDNF() As String
            Get
                Return ResourceManager.GetString("cmdImpDNF", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Personalizado (Imprimir Factura).
        '''</summary>
        Friend Shared ReadOnly Property cmdImpFactCustom() As String
            Get
                Return ResourceManager.GetString("cmdImpFactCustom", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Imprimir Factura.
        '''</summary>
        Friend Shared ReadOnly Property cmdImpFactura() As String
            Get
                Return ResourceManager.GetString("cmdImpFactura", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Imprimir Documento N.Credito.
        '''</summary>
        Friend Shared ReadOnly Property cmdImpNotaCredito() As String
            Get
                Return ResourceManager.GetString("cmdImpNotaCredito", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Imprimir Documento N.Debito.
        '''</summary>
        Friend Shared ReadOnly Property cmdImpNotaDebito() As String
            Get
                Return ResourceManager.GetString("cmdImpNotaDebito", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Modelos y Paises.
        '''</summary>
        Friend Shared ReadOnly Property cmdModeloPais() As String
            Get
                Return ResourceManager.GetString("cmdModeloPais", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Imprimir Reporte Z.
        '''</summary>
        Friend Shared ReadOnly Property cmdPrintZReport() As String
            Get
                Return ResourceManager.GetString("cmdPrintZReport", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Imprimir Reporte Z en Número.
        '''</summary>
        Friend Shared ReadOnly Property cmdPrintZReportNumero() As String
            Get
                Return ResourceManager.GetString("cmdPrintZReportNumero", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Re-Trasmitir Facturas por Rango.
        '''</summary>
        Friend Shared ReadOnly Property cmdRimpFacturas() As String
            Get
                Return ResourceManager.GetString("cmdRimpFacturas", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Trasmitir Lote Factura Hasta 500.
        '''</summary>
        Friend Shared ReadOnly Property cmdS1Archivo() As String
            Get
                Return ResourceManager.GetString("cmdS1Archivo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Status.
        '''</summary>
        Friend Shared ReadOnly Property cmdStatus() As String
            Get
                Return ResourceManager.GetString("cmdStatus", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Impresión Fiscal Reporte Z de Dia.
        '''</summary>
        Friend Shared ReadOnly Property cmdUltimoZ() As String
            Get
                Return ResourceManager.GetString("cmdUltimoZ", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Ultimo Responso:.
        '''</summary>
        Friend Shared ReadOnly Property GroupBox1() As String
            Get
                Return ResourceManager.GetString("GroupBox1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to  Reportes Fiscales (X - Z):.
        '''</summary>
        Friend Shared ReadOnly Property GroupBox2() As String
            Get
                Return ResourceManager.GetString("GroupBox2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to  Facturas Fiscales (Histórico):.
        '''</summary>
        Friend Shared ReadOnly Property GroupBox3() As String
            Get
                Return ResourceManager.GetString("GroupBox3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Puerto:.
        '''</summary>
        Friend Shared ReadOnly Property GroupBox4() As String
            Get
                Return ResourceManager.GetString("GroupBox4", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Información del producto:.
        '''</summary>
        Friend Shared ReadOnly Property GroupBox5() As String
            Get
                Return ResourceManager.GetString("GroupBox5", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Información del Sistema:.
        '''</summary>
        Friend Shared ReadOnly Property GroupBox6() As String
            Get
                Return ResourceManager.GetString("GroupBox6", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Información del Actual Documento:.
        '''</summary>
        Friend Shared ReadOnly Property GroupBox7() As String
            Get
                Return ResourceManager.GetString("GroupBox7", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Configurar Direcciones para el  :.
        '''</summary>
        Friend Shared ReadOnly Property GroupBox8() As String
            Get
                Return ResourceManager.GetString("GroupBox8", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Configuración del Pago.
        '''</summary>
        Friend Shared ReadOnly Property GroupBox9() As String
            Get
                Return ResourceManager.GetString("GroupBox9", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Idioma.
        '''</summary>
        Friend Shared ReadOnly Property IdiomaToolStripMenuItem() As String
            Get
                Return ResourceManager.GetString("IdiomaToolStripMenuItem", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ?.
        '''</summary>
        Friend Shared ReadOnly Property Label1() As String
            Get
                Return ResourceManager.GetString("Label1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to  .
        '''</summary>
        Friend Shared ReadOnly Property Label2() As String
            Get
                Return ResourceManager.GetString("Label2", resourceCulture)
            End Get
        End Property
        Friend Shared ReadOnly Property PuertoCerrado() As String
            Get
                Return ResourceManager.GetString("PuertoCerrado", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to  Monto total de base imponible adicional.
        '''</summary>
        Friend Shared ReadOnly Property ZMontototaldeBaseImponibleAdicional() As String
            Get
                Return ResourceManager.GetString("ZMontototaldeBaseImponibleAdicional", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

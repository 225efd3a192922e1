Imports System.Configuration
Imports System.Data.SqlServerCe

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>What the tests share: the program's database, its main form and its dialogs.</summary>
Public MustInherit Class PruebaConFormulario
    Implements IDisposable

    Protected ReadOnly Mensajes As New List(Of String)
    Private ReadOnly vigilante As New Timer With {.Interval = 100}
    Private rutasPorElegir As String()
    Private esperaDialogo As Integer

    Shared Sub New()
        ' Mono's web services client swaps in ASP.NET's configuration system the first time a proxy is
        ' made; outside the default application domain, where the tests run, that one no longer reads
        ' the test's config file. The program runs in the default domain; here the client's is put back.
        Dim proxy As New oblatixReferencia.wsReportes()
        Dim sistema = GetType(ConfigurationManager).Assembly.GetType("System.Configuration.ClientConfigurationSystem")
        GetType(ConfigurationManager).GetMethod("ChangeConfigurationSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, {Activator.CreateInstance(sistema, True)})
    End Sub

    Protected Sub New()
        Ejecutar("DELETE FROM tblReportes")
        ' The report forms write their PDF files there, as on Windows.
        IO.Directory.CreateDirectory("c:/JalreNo")
        ' A message box is read and closed, and a file dialog picks rutasPorElegir, as a user would.
        AddHandler vigilante.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                    If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                        Mensajes.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                        f.Close()
                    ElseIf f.GetType().Name = "DialogForm" AndAlso f.Visible AndAlso rutasPorElegir IsNot Nothing Then
                        ' The dialog reads its folder in the background first: give it a moment.
                        esperaDialogo += 1
                        If esperaDialogo < 10 Then Continue For
                        Controles(Of ComboBox)(f).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = String.Join(" ", rutasPorElegir.Select(Function(r) """" & r & """"))
                        rutasPorElegir = Nothing
                        Dim abrir = Controles(Of Button)(f).First(Function(b) b.Text = "Open")
                        f.BeginInvoke(New Action(AddressOf abrir.PerformClick))
                    End If
                Next
            End Sub
        vigilante.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        vigilante.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>The main form, started as the program starts it: its default instance.</summary>
    Protected Function Abrir() As frmReportadeador
        Dim frm = Global.JalreNo.My.MyProject.Forms.frmReportadeador
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    Protected Sub Elegir(ParamArray rutas As String())
        rutasPorElegir = rutas
    End Sub

    Protected Shared Sub Clic(boton As Control)
        CType(boton, IButtonControl).PerformClick()
        Application.DoEvents()
    End Sub

    Protected Shared Sub Esperar(condicion As Func(Of Boolean))
        Dim limite = Now.AddSeconds(15)
        Do Until condicion() OrElse Now > limite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(condicion())
    End Sub

    Protected Shared Sub Elegir(frm As frmReportadeador, id As Object)
        frm.dGrid.CurrentCell = frm.dGrid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("id").Value.ToString() = id.ToString()).Cells(0)
        Application.DoEvents()
    End Sub

    ''' <summary>Types a new report into the form with btnNuevo and btnGuardar; returns its id.</summary>
    Protected Shared Function NuevoReporte(frm As frmReportadeador, exportador As String, plantilla As RadioButton) As Long
        Clic(frm.btnNuevo)
        frm.txtExportador.Text = exportador
        frm.txtNaviera.Text = "Naviera " & exportador
        frm.txtBuque.Text = "Buque " & exportador
        frm.txtContenedor.Text = "ABCU"
        frm.txtContenedor2.Text = "1234567"
        frm.txtNoBultos.Text = "10"
        frm.txtResultado.Text = "Sin daños"
        plantilla.Checked = True
        Clic(frm.btnGuardar)
        Return CLng(Consultar("SELECT MAX(id) FROM tblReportes").Rows(0)(0))
    End Function

    Protected Shared Function Consultar(sql As String) As DataTable
        Dim tabla As New DataTable()
        Using conn As New SqlCeConnection(ConfigurationManager.ConnectionStrings("cnnString").ToString())
            Dim da As New SqlCeDataAdapter(sql, conn)
            da.Fill(tabla)
        End Using
        Return tabla
    End Function

    Protected Shared Sub Ejecutar(sql As String)
        Using conn As New SqlCeConnection(ConfigurationManager.ConnectionStrings("cnnString").ToString())
            conn.Open()
            Dim comm As New SqlCeCommand(sql, conn)
            comm.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Iterator Function Controles(Of T As Control)(padre As Control) As IEnumerable(Of T)
        For Each c As Control In padre.Controls
            If TypeOf c Is T Then Yield CType(c, T)
            For Each hijo In Controles(Of T)(c)
                Yield hijo
            Next
        Next
    End Function
End Class

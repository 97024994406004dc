''' <summary>
''' Drives the cheque window against real files: each test gets a fresh temporary folder with two
''' company names and three cheques, loaded into the shared module arrays. Abrir repeats Main's
''' steps for a chosen TIPO and shows the window modelessly so its buttons can be clicked from code,
''' and Dispose closes the window and deletes the folder. The tests check the displayed fields,
''' navigation limits, marking a cheque as collected, and that marks land on the right record after
''' a save and reload.
''' </summary>
Public Class Form3Tests
    Implements IDisposable

    ReadOnly Carpeta As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Dim Ventana As Form3

    'EL PRIMER CHEQUE ESTA COBRADO: EN LA SELECCION DE PENDIENTES, APOYO(1) ES CHEQ(2)
    Public Sub New()
        IO.Directory.CreateDirectory(Carpeta)
        IO.File.WriteAllLines(IO.Path.Combine(Carpeta, "companias.txt"), {"Previsora", "Medisur"})
        IO.File.WriteAllLines(IO.Path.Combine(Carpeta, "cheques.txt"), {
            "2;1;4;0;1;2026-10-20;2026-11-30;True",
            "1;3;5;2;0;2026-11-02;2027-01-15;False",
            "2;2;0;1;1;2026-12-01;2027-02-01;False"})
        ' Reloading here resets the module arrays, which outlive any one test, to the three
        ' cheques above.
        CargarDatos(Carpeta)
    End Sub

    Private Sub Abrir(ByVal Seleccion As Integer)
        TIPO = Seleccion
        Seleccionar()
        Ventana = New Form3
        Ventana.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Ventana IsNot Nothing Then Ventana.Dispose()
        IO.Directory.Delete(Carpeta, True)
    End Sub

    <Theory>
    <InlineData(1, "Mostrando cheques pendientes de cobrar", "Previsora", "3", "5", "2", "0", "2026-11-02", "2027-01-15", "Pendiente de cobro", "1 de 2")>
    <InlineData(2, "Mostrando cheques cobrados", "Medisur", "1", "4", "0", "1", "2026-10-20", "2026-11-30", "Cobrado", "1 de 1")>
    <InlineData(3, "Mostrando todos los registros", "Medisur", "1", "4", "0", "1", "2026-10-20", "2026-11-30", "Cobrado", "1 de 3")>
    Public Sub MuestraLaSeleccion(ByVal Seleccion As Integer, ByVal Titulo As String, ByVal Nombre As String,
                                  ByVal PC As String, ByVal R As String, ByVal E As String, ByVal Q As String,
                                  ByVal Entrega As String, ByVal Cobro As String, ByVal Estado As String, ByVal Contador As String)
        Abrir(Seleccion)
        ' Dates go through ToShortDateString so the expectation follows the current culture; the
        ' counter's total is the selection size: 2 pending, 1 collected, 3 in all.
        Assert.Equal({Titulo, Nombre, PC, R, E, Q, Date.Parse(Entrega).ToShortDateString, Date.Parse(Cobro).ToShortDateString, Estado, Contador},
                     {Ventana.Label9.Text, Ventana.A1.Text, Ventana.A2.Text, Ventana.A3.Text, Ventana.A4.Text, Ventana.A5.Text,
                      Ventana.A6.Text, Ventana.A7.Text, Ventana.A8.Text, Ventana.Reg.Text})
        Assert.Equal(Seleccion = 1, Ventana.Cobrar.Enabled)
    End Sub

    <Fact>
    Public Sub RecorreLosCheques()
        Abrir(3)
        Assert.False(Ventana.Previo.Enabled)
        Ventana.Siguiente.PerformClick()
        Ventana.Siguiente.PerformClick()
        Assert.Equal("3 de 3", Ventana.Reg.Text)
        Assert.Equal("2", Ventana.A2.Text)
        Assert.False(Ventana.Siguiente.Enabled)
        Ventana.Previo.PerformClick()
        Assert.Equal("2 de 3", Ventana.Reg.Text)
        Assert.Equal("Previsora", Ventana.A1.Text)
        Assert.True(Ventana.Previo.Enabled And Ventana.Siguiente.Enabled)

        ' The first window is disposed here because Dispose only frees the one Abrir stores last;
        ' the collected selection has a single record, so neither button is enabled.
        Ventana.Dispose()
        Abrir(2)
        Assert.False(Ventana.Previo.Enabled Or Ventana.Siguiente.Enabled)
    End Sub

    <Fact>
    Public Sub CobradoMarcaElChequeMostrado()
        Abrir(1)
        Ventana.Cobrar.PerformClick()
        Assert.Equal("Cobrado", Ventana.A8.Text)
        Assert.Equal("Fecha de cobro:", Ventana.Label4.Text)
        Assert.Equal(Date.Today.ToShortDateString, Ventana.A7.Text)
        Assert.False(Ventana.Cobrar.Enabled)
    End Sub

    'CERRAR O LA CAJA DE CIERRE DE LA BARRA DE TITULO
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub CerrarGuardaLasMarcasEnSuSitio(ByVal ConCerrar As Boolean)
        Abrir(1)
        Ventana.Siguiente.PerformClick()
        ' After Siguiente the window shows the second pending cheque, which is CHEQ(3), so the
        ' mark must reach CHEQ(3) through EQUIVALE and leave CHEQ(2) and its date untouched.
        Ventana.Cobrar.PerformClick()
        If ConCerrar Then Ventana.Button4.PerformClick() Else Ventana.Close()
        GuardarDatos(Carpeta)
        CargarDatos(Carpeta)
        Assert.Equal({True, False, True}, {CHEQ(1).Cobrado, CHEQ(2).Cobrado, CHEQ(3).Cobrado})
        Assert.Equal(Date.Today, CHEQ(3).FechaCobro)
        Assert.Equal(New Date(2027, 1, 15), CHEQ(2).FechaCobro)
    End Sub

    <Fact>
    Public Sub SeleccionSinCheques()
        ' Unmarking the only collected cheque leaves TIPO 2 with nothing to show, the case in
        ' which Main exits without opening the window.
        CHEQ(1).Cobrado = False
        TIPO = 2
        Seleccionar()
        Assert.Equal(0, RegistroApoyo)
    End Sub
End Class

''' <summary>
''' Loads company names and cheque records from two semicolon-separated text files in the program
''' folder into 1-based module arrays, filters the cheques into a working selection, shows a window
''' over it, and writes the cheques back once the window closes. Main fixes the order: load, take
''' TIPO from the first argument, select, run the window, save. APOYO holds copies, so a change made
''' on the selection reaches the file only if it is written back to CHEQ through EQUIVALE.
''' </summary>
Public Structure Cheque
    Dim COMPAÑIA As Integer
    Dim PC As Integer
    Dim R As Integer
    Dim E As Integer
    Dim Q As Integer
    Dim FechaEntrega As Date
    Dim FechaCobro As Date
    Dim Cobrado As Boolean
End Structure

Public Module Datos

    Public CHEQ() As Cheque 'TODOS LOS CHEQUES, DESDE EL 1
    Public RegistroCheq As Integer
    Public APOYO() As Cheque 'LOS CHEQUES DE LA SELECCION
    Public RegistroApoyo As Integer
    Public EQUIVALE() As Integer 'POSICION EN CHEQ DE CADA APOYO
    Public TIPO As Integer 'TIPO=1 NO COBRADOS, TIPO=2 COBRADOS, TIPO=3 TODOS
    Public Compañia() As String

    Const FORMATO As String = "yyyy-MM-dd"

    Public Sub Main(ByVal Args() As String)
        Dim Carpeta As String = Application.StartupPath
        CargarDatos(Carpeta)
        TIPO = 3
        If Args.Length > 0 Then TIPO = CInt(Args(0))
        Seleccionar()
        If RegistroApoyo = 0 Then
            MsgBox("No hay cheques que mostrar en esta selección.", MsgBoxStyle.Information, "Cheques")
            Exit Sub
        End If
        Application.Run(New Form3)
        GuardarDatos(Carpeta)
    End Sub

    Public Sub CargarDatos(ByVal Carpeta As String)
        Dim Lineas() As String = IO.File.ReadAllLines(IO.Path.Combine(Carpeta, "companias.txt"))
        Dim i As Integer
        ' Length+1 slots leave index 0 unused, so two lines fill Compañia(1) and Compañia(2), the
        ' same numbering used by each cheque's company field.
        ReDim Compañia(Lineas.Length)
        For i = 1 To Lineas.Length
            Compañia(i) = Lineas(i - 1)
        Next

        Lineas = IO.File.ReadAllLines(IO.Path.Combine(Carpeta, "cheques.txt"))
        RegistroCheq = Lineas.Length
        ReDim CHEQ(RegistroCheq)
        For i = 1 To RegistroCheq
            ' Each line needs eight fields in this order; a short line, a non-numeric field, a
            ' date not in yyyy-MM-dd or a flag other than True/False throws and stops the load.
            Dim Campo() As String = Lineas(i - 1).Split(";"c)
            CHEQ(i).COMPAÑIA = CInt(Campo(0))
            CHEQ(i).PC = CInt(Campo(1))
            CHEQ(i).R = CInt(Campo(2))
            CHEQ(i).E = CInt(Campo(3))
            CHEQ(i).Q = CInt(Campo(4))
            CHEQ(i).FechaEntrega = Date.ParseExact(Campo(5), FORMATO, Nothing)
            CHEQ(i).FechaCobro = Date.ParseExact(Campo(6), FORMATO, Nothing)
            CHEQ(i).Cobrado = Boolean.Parse(Campo(7))
        Next
    End Sub

    Public Sub GuardarDatos(ByVal Carpeta As String)
        ' Bound RegistroCheq-1 gives one line per cheque, or an empty file when there are none;
        ' the layout mirrors CargarDatos, so saving then loading returns the same values.
        Dim Lineas(RegistroCheq - 1) As String
        Dim i As Integer
        For i = 1 To RegistroCheq
            With CHEQ(i)
                Lineas(i - 1) = .COMPAÑIA & ";" & .PC & ";" & .R & ";" & .E & ";" & .Q & ";" & _
                    .FechaEntrega.ToString(FORMATO) & ";" & .FechaCobro.ToString(FORMATO) & ";" & .Cobrado.ToString
            End With
        Next
        IO.File.WriteAllLines(IO.Path.Combine(Carpeta, "cheques.txt"), Lineas)
    End Sub

    Public Sub Seleccionar()
        Dim i As Integer
        Dim Entra As Boolean
        RegistroApoyo = 0
        ReDim APOYO(RegistroCheq)
        ReDim EQUIVALE(RegistroCheq)
        For i = 1 To RegistroCheq
            Select Case TIPO
                Case Is = 1
                    Entra = Not CHEQ(i).Cobrado
                Case Is = 2
                    Entra = CHEQ(i).Cobrado
                Case Is = 3
                    Entra = True
            End Select
            If Entra Then
                RegistroApoyo += 1
                ' Cheque is a structure, so this stores a copy. With cheque 1 collected and TIPO
                ' 1, APOYO(1) is cheque 2 and EQUIVALE(1) is 2.
                APOYO(RegistroApoyo) = CHEQ(i)
                EQUIVALE(RegistroApoyo) = i
            End If
        Next
    End Sub
End Module

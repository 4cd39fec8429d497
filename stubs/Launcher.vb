Imports System.Reflection

''' <summary>
''' Stand-in for the host's serial events: Mono's SerialPort never raises DataReceived. A worker
''' thread raises it for every open SerialPort held by an open form whenever more bytes wait than
''' at its last raise, one raise at a time, as Windows does on its own thread.
''' "stubs run PROGRAM.exe" runs the program with it in an application domain of its own, where the
''' program is the entry assembly (My.Application.Info and My.Settings name the program, not stubs);
''' "stubs device PTY DATAFILE" serves the device stand-in on PTY.
''' </summary>
Public Module Launcher
    Private started As Boolean

    <STAThread()>
    Public Sub Main(ByVal args() As String)
        If args(0) = "device" Then
            Dim device As New ModbusDevice()
            device.Load(args(2))
            device.Serve(args(1))
            Return
        End If
        Dim program As String = Path.GetFullPath(args(1))
        Dim setup As New AppDomainSetup()
        setup.ApplicationBase = Path.GetDirectoryName(program)
        setup.ConfigurationFile = program & ".config"
        Dim domain As AppDomain = AppDomain.CreateDomain(Path.GetFileNameWithoutExtension(program), Nothing, setup)
        CType(domain.CreateInstanceFromAndUnwrap(GetType(Raiser).Assembly.Location, GetType(Raiser).FullName), Raiser).Start()
        domain.ExecuteAssembly(program, args.Skip(2).ToArray())
    End Sub

    Public Sub StartRaiser()
        If started Then Return
        started = True
        Dim raiser As New Thread(AddressOf Raise)
        raiser.IsBackground = True
        raiser.Start()
    End Sub

    Private Sub Raise()
        Dim onDataReceived As MethodInfo = GetType(SerialPort).GetMethod("OnDataReceived", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {GetType(SerialDataReceivedEventArgs)}, Nothing)
        Dim args As Object = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Object() {SerialData.Chars}, Nothing)
        Dim last As New Dictionary(Of SerialPort, Integer)
        Do
            For Each port As SerialPort In OpenPorts()
                Try
                    Dim waiting As Integer = port.BytesToRead
                    Dim before As Integer = 0
                    last.TryGetValue(port, before)
                    If waiting > before Then
                        onDataReceived.Invoke(port, New Object() {args})
                        waiting = If(port.IsOpen, port.BytesToRead, 0)
                    End If
                    last(port) = waiting
                Catch ex As Exception
                    last(port) = 0
                End Try
            Next
            Thread.Sleep(5)
        Loop
    End Sub

    Private Function OpenPorts() As List(Of SerialPort)
        Dim ports As New List(Of SerialPort)
        Try
            For Each form As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form)().ToArray()
                Dim type As Type = form.GetType()
                Do While type IsNot Nothing
                    For Each field As FieldInfo In type.GetFields(BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
                        If field.FieldType Is GetType(SerialPort) Then
                            Dim port As SerialPort = CType(field.GetValue(form), SerialPort)
                            If port IsNot Nothing AndAlso port.IsOpen Then ports.Add(port)
                        End If
                    Next
                    type = type.BaseType
                Loop
            Next
        Catch ex As Exception
        End Try
        Return ports
    End Function
End Module

''' <summary>Starts the raiser in the program's own domain, where its forms are.</summary>
Public Class Raiser
    Inherits MarshalByRefObject

    Public Sub Start()
        StartRaiser()
    End Sub
End Class

' Stand-in for the SerialPort.DataReceived event, which Mono never raises. On Mono only, while the
' port is open and bytes wait, it raises the event through SerialPort's own OnDataReceived, on a
' worker thread as on Windows, so that the program's handler runs unchanged.
Imports System.IO.Ports
Imports System.Reflection
Imports System.Threading

Public NotInheritable Class DataReceivedStandIn

    Public Shared Sub Hook(ByVal port As SerialPort)
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        Dim raise As MethodInfo = GetType(SerialPort).GetMethod("OnDataReceived", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(SerialDataReceivedEventArgs)}, Nothing)
        Dim args As Object = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Object() {SerialData.Chars}, Nothing)
        Dim worker As New Thread(Sub()
                                     Do
                                         Thread.Sleep(20)
                                         Try
                                             If port.IsOpen AndAlso port.BytesToRead > 0 Then raise.Invoke(port, New Object() {args})
                                         Catch ex As Exception
                                         End Try
                                     Loop
                                 End Sub)
        worker.IsBackground = True
        worker.Start()
    End Sub

End Class

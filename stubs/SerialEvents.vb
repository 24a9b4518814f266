' Stand-in for the one part of the serial port that Mono leaves out: Mono's SerialPort never raises
' DataReceived. Under Mono, Pump watches each SerialPort field of an object from a background
' thread and raises DataReceived while bytes wait to be read, one event at a time, much as .NET
' raises it from a thread of its own. On .NET it does nothing.
Imports System.IO.Ports
Imports System.Reflection
Imports System.Threading

Public Module SerialEvents

    Public Sub Pump(owner As Object)
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        For Each field In owner.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
            Dim port = TryCast(field.GetValue(owner), SerialPort)
            If port IsNot Nothing Then
                Dim watcher As New Thread(Sub() Watch(port)) With {.IsBackground = True}
                watcher.Start()
            End If
        Next
    End Sub

    Private Sub Watch(port As SerialPort)
        Dim raise = GetType(SerialPort).GetMethod("OnDataReceived", BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(SerialDataReceivedEventArgs)}, Nothing)
        Dim args = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Object() {SerialData.Chars}, Nothing)
        Do
            Try
                If port.IsOpen AndAlso port.BytesToRead > 0 Then
                    raise.Invoke(port, {args})
                Else
                    Thread.Sleep(5)
                End If
            Catch ex As Exception
                ' The port was closed while it was read; wait for it to open again.
                Thread.Sleep(5)
            End Try
        Loop
    End Sub
End Module

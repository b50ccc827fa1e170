' Stand-in for Flight Simulator X and its managed SimConnect library, which is Windows-only and
' served by no registry. It holds only the members that Form1 calls. The simulator is a text file
' named by the environment variable SIMCONNECT_STUB_FILE: one line a simulation variable, NAME=value
' in the units Form1 asks for, names matched without regard to case, such as
' COM ACTIVE FREQUENCY:1=118300. With no such file the constructor throws, as the real library does
' when no simulator runs; a file that goes away later is answered with a quit.

Imports System.Globalization
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Public Enum SIMCONNECT_DATATYPE
    FLOAT64 = 4
End Enum

Public Enum SIMCONNECT_SIMOBJECT_TYPE
    USER = 0
End Enum

Public Class SIMCONNECT_RECV
End Class

Public Class SIMCONNECT_RECV_OPEN
    Inherits SIMCONNECT_RECV
End Class

Public Class SIMCONNECT_RECV_EXCEPTION
    Inherits SIMCONNECT_RECV
    Public dwException As UInteger
End Class

Public Class SIMCONNECT_RECV_SIMOBJECT_DATA_BYTYPE
    Inherits SIMCONNECT_RECV
    Public dwRequestID As UInteger
    Public dwData As Object()
End Class

Public Class SimConnect
    Implements IDisposable

    Public Delegate Sub RecvOpenEventHandler(ByVal sender As SimConnect, ByVal data As SIMCONNECT_RECV_OPEN)
    Public Delegate Sub RecvQuitEventHandler(ByVal sender As SimConnect, ByVal data As SIMCONNECT_RECV)
    Public Delegate Sub RecvExceptionEventHandler(ByVal sender As SimConnect, ByVal data As SIMCONNECT_RECV_EXCEPTION)
    Public Delegate Sub RecvSimobjectDataBytypeEventHandler(ByVal sender As SimConnect, ByVal data As SIMCONNECT_RECV_SIMOBJECT_DATA_BYTYPE)

    Public Event OnRecvOpen As RecvOpenEventHandler
    Public Event OnRecvQuit As RecvQuitEventHandler
    Public Event OnRecvException As RecvExceptionEventHandler
    Public Event OnRecvSimobjectDataBytype As RecvSimobjectDataBytypeEventHandler

    ' The exception number sent when a registered variable is not in the file.
    Public Const NAME_UNRECOGNIZED As UInteger = 7

    Private ReadOnly simulatorFile As String
    Private ReadOnly window As IntPtr
    Private ReadOnly windowMessage As Integer
    Private ReadOnly received As New Queue(Of SIMCONNECT_RECV)
    Private ReadOnly definitions As New Dictionary(Of Integer, List(Of String))
    Private ReadOnly structures As New Dictionary(Of Integer, Type)

    Public Sub New(ByVal szName As String, ByVal hWnd As IntPtr, ByVal UserEventWin32 As UInteger, ByVal hEventHandle As System.Threading.WaitHandle, ByVal ConfigIndex As UInteger)
        simulatorFile = Environment.GetEnvironmentVariable("SIMCONNECT_STUB_FILE")
        If String.IsNullOrEmpty(simulatorFile) OrElse Not IO.File.Exists(simulatorFile) Then
            Throw New COMException("No simulator is running.")
        End If
        window = hWnd
        windowMessage = CInt(UserEventWin32)
        Post(New SIMCONNECT_RECV_OPEN())
    End Sub

    Public Sub AddToDataDefinition(ByVal DefineID As [Enum], ByVal DatumName As String, ByVal UnitsName As String, ByVal DatumType As SIMCONNECT_DATATYPE, ByVal fEpsilon As Single, ByVal DatumID As UInteger)
        Dim key As Integer = Convert.ToInt32(DefineID)
        If Not definitions.ContainsKey(key) Then definitions(key) = New List(Of String)
        definitions(key).Add(DatumName)
    End Sub

    Public Sub RegisterDataDefineStruct(Of T)(ByVal dwID As [Enum])
        structures(Convert.ToInt32(dwID)) = GetType(T)
    End Sub

    ' Reads the file afresh, lays the values out as FLOAT64 in datum order and marshals them into
    ' the registered structure.
    Public Sub RequestDataOnSimObjectType(ByVal RequestID As [Enum], ByVal DefineID As [Enum], ByVal dwRadiusMeters As UInteger, ByVal type As SIMCONNECT_SIMOBJECT_TYPE)
        If Not IO.File.Exists(simulatorFile) Then
            Post(New SIMCONNECT_RECV())
            Return
        End If
        Dim values As New Dictionary(Of String, Double)(StringComparer.OrdinalIgnoreCase)
        For Each line As String In IO.File.ReadAllLines(simulatorFile)
            Dim equals As Integer = line.IndexOf("="c)
            Dim value As Double
            If equals > 0 AndAlso Double.TryParse(line.Substring(equals + 1).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, value) Then
                values(line.Substring(0, equals).Trim()) = value
            End If
        Next
        Dim names As List(Of String) = definitions(Convert.ToInt32(DefineID))
        Dim layout As Type = structures(Convert.ToInt32(DefineID))
        Dim block(Math.Max(names.Count * 8, Marshal.SizeOf(layout)) - 1) As Byte
        For i As Integer = 0 To names.Count - 1
            If Not values.ContainsKey(names(i)) Then
                Post(New SIMCONNECT_RECV_EXCEPTION With {.dwException = NAME_UNRECOGNIZED})
                Return
            End If
            BitConverter.GetBytes(values(names(i))).CopyTo(block, i * 8)
        Next
        Dim memory As IntPtr = Marshal.AllocHGlobal(block.Length)
        Try
            Marshal.Copy(block, 0, memory, block.Length)
            Post(New SIMCONNECT_RECV_SIMOBJECT_DATA_BYTYPE With {.dwRequestID = Convert.ToUInt32(RequestID), .dwData = New Object() {Marshal.PtrToStructure(memory, layout)}})
        Finally
            Marshal.FreeHGlobal(memory)
        End Try
    End Sub

    ' Raises the event of the oldest message on the caller's thread.
    Public Sub ReceiveMessage()
        If received.Count = 0 Then Return
        Dim recv As SIMCONNECT_RECV = received.Dequeue()
        If TypeOf recv Is SIMCONNECT_RECV_OPEN Then
            RaiseEvent OnRecvOpen(Me, DirectCast(recv, SIMCONNECT_RECV_OPEN))
        ElseIf TypeOf recv Is SIMCONNECT_RECV_EXCEPTION Then
            RaiseEvent OnRecvException(Me, DirectCast(recv, SIMCONNECT_RECV_EXCEPTION))
        ElseIf TypeOf recv Is SIMCONNECT_RECV_SIMOBJECT_DATA_BYTYPE Then
            RaiseEvent OnRecvSimobjectDataBytype(Me, DirectCast(recv, SIMCONNECT_RECV_SIMOBJECT_DATA_BYTYPE))
        Else
            RaiseEvent OnRecvQuit(Me, recv)
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        received.Clear()
    End Sub

    ' Queues a message and posts the window message to the client's window. Mono has no PostMessage:
    ' BeginInvoke hands the message to the window's procedure on its own thread.
    Private Sub Post(ByVal recv As SIMCONNECT_RECV)
        received.Enqueue(recv)
        Dim target As Control = Control.FromHandle(window)
        If target Is Nothing Then Return
        Dim windowProcedure As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        target.BeginInvoke(New Action(Sub() windowProcedure.Invoke(target, New Object() {Message.Create(window, windowMessage, IntPtr.Zero, IntPtr.Zero)})))
    End Sub
End Class

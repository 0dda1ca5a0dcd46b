Option Strict On
Option Explicit On

Imports System.Runtime.InteropServices
Imports System.Threading

#Region "OleMessageFilter class exposing IOleMeesageFilter"

''' <summary>
''' Class containing the IOLEMessagefilter 
''' thread error-handling functions.
''' </summary>
Public Class OleMessageFilter
    Implements IOleMessageFilter

    <DllImport("Ole32.dll", EntryPoint:="CoRegisterMessageFilter")>
    Private Shared Function CoRegisterMessageFilter(newFilter As IOleMessageFilter, ByRef oldFilter As IOleMessageFilter) As Integer
    End Function

    Public Shared Sub Register()
        Dim newFilter As IOleMessageFilter = New OleMessageFilter()
        Dim oldFilter As IOleMessageFilter = Nothing

        If Thread.CurrentThread.GetApartmentState = ApartmentState.STA Then
            Dim hr = CoRegisterMessageFilter(newFilter, oldFilter)
        Else
            Throw New COMException("You must call OleInitialize() in Main() of your program.")
        End If

    End Sub

    Public Shared Sub Revoke()
        Dim oldFilter As IOleMessageFilter = Nothing
        CoRegisterMessageFilter(Nothing, oldFilter)
    End Sub

#Region "IOleMessageFilter functions"
    Private Function HandleInComingCall(dwCallType As Integer,
                                        hTaskCaller As IntPtr,
                                        dwTickCount As Integer,
                                        lpInterfaceInfo As IntPtr) As Integer _
    Implements IOleMessageFilter.HandleInComingCall

        Return 0  ' SERVERCALL_ISHANDLED
    End Function

    ' Handle the situation when you get the RPC_E_CALL_REJECTED
    ' error message.
    Private Function RetryRejectedCall(hTaskCallee As IntPtr,
                                        dwTickCount As Integer,
                                        dwRejectType As Integer) As Integer _
    Implements IOleMessageFilter.RetryRejectedCall

        ' Thread call was rejected, so try again.
        If dwRejectType = 2 Then '  SERVERCALL_RETRYLATER
            ' If possible, keep a count of retries and make a decision
            ' to cancel or continue.

            ' Retry the thread call immediately.
            Return 99

        Else
            ' Cancel the call.
            Return -1
        End If
    End Function

    ' Handle the situation when you get the RPC_E_CALL_PENDING
    ' error message.
    Private Function MessagePending(hTaskCallee As IntPtr,
                                     dwTickCount As Integer,
                                     dwPendingType As Integer) As Integer _
    Implements IOleMessageFilter.MessagePending
        Return 2  'PENDINGMSG_WAITDEFPROCESS
    End Function
#End Region
End Class

#End Region

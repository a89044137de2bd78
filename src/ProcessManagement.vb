Public Class ProcessManagement

    Public Sub New()
    End Sub

    Public Shared Function GetProcessCount(ByVal name As String) As Integer
        Return Process.GetProcessesByName(name).Length
    End Function

    Public Shared Function GetMyProcessCount() As Integer
        ' The count includes this process, so it is at least 1.
        Return Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName).Length
    End Function

    Public Shared Function GetMyProcessName() As String
        Return Process.GetCurrentProcess.ProcessName
    End Function

    Public Shared Function SetPriority(ByVal name As String, ByVal value As ProcessPriorityClass) As Boolean
        Dim Process1() As Process = Process.GetProcessesByName(name)
        If (Process1.Length > 0) Then
            ' Only the first match is changed; other instances keep their priority.
            Process1(0).PriorityClass = value
            Return True
        Else
            Return False
        End If
    End Function

    Public Shared Function GetPriority(ByVal name As String) As ProcessPriorityClass
        Dim oCur As Process = Process.GetCurrentProcess
        Dim Process1() As Process = Process.GetProcessesByName(name)
        If (Process1.Length > 0) Then
            Return Process1(0).PriorityClass
        Else
            ' Idle doubles as the result when no process has this name, so callers cannot tell a
            ' missing process from one running at Idle.
            Return ProcessPriorityClass.Idle
        End If
    End Function

    Public Shared Function Close(ByVal name As String) As Boolean
        Dim oP As Process
        Dim bOK As Boolean = True
        Dim aP() As Process = Process.GetProcessesByName(name)
        Dim lAsked As New List(Of Integer)

        While (aP.Length > 0 And bOK)
            oP = aP.FirstOrDefault(Function(p) Not lAsked.Contains(p.Id))
            Try
                If oP Is Nothing Then
                    bOK = False
                Else
                    lAsked.Add(oP.Id)
                    oP.CloseMainWindow()
                    ' Up to five seconds for the process to exit before the list is read again.
                    oP.WaitForExit(5000)
                    oP.Close()
                End If
            Catch ex As Exception
                bOK = False
            End Try
            ' The list is queried again each pass because the array is a snapshot. The loop stops
            ' on the first exception or once every remaining process has been asked to close, and
            ' the result is True only when no process with the name is left.
            aP = Process.GetProcessesByName(name)
        End While

        Return (aP.Length = 0)
    End Function

    Public Shared Function Kill(ByVal name As String) As Boolean
        Dim oP As Process
        Dim bOK As Boolean = True
        Dim aP() As Process = Process.GetProcessesByName(name)

        While (aP.Length > 0 And bOK)
            oP = aP(0)
            Try
                oP.Kill()
                oP.WaitForExit()
            Catch ex As Exception
                bOK = False
            End Try
            aP = Process.GetProcessesByName(name)
        End While

        Return (aP.Length = 0)
    End Function
End Class

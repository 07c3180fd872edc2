Imports System.Globalization
Imports Newtonsoft.Json
Namespace DataConversion
Module SafeConvert
    Public Function ToJsonString(a As Object) As String
        Dim res As String
        If a IsNot Nothing Then
            res = SerializeToJson(a)
        Else
            res = Nothing
        End If
        Return res
    End Function
    Public Function ParseInvariantDouble(a As Object) As Double
        Dim res As Double
        Try
            ' Any parse failure, including Nothing, returns 0, which looks the same as a real
            ' zero.
            res = Double.Parse(CStr(a), CultureInfo.InvariantCulture)
        Catch ex As Exception
            res = 0
        End Try
        Return res
    End Function
    Public Function ParseDateOrNow(a As Object) As Date
        Dim res As Date
        Try
            res = Date.Parse(CStr(a), CultureInfo.InvariantCulture)
        Catch ex As Exception
            res = Now
        End Try
        Return res
    End Function
    Public Function SerializeToJson(Of I)(e As I, Optional a As Boolean = False) As String
        Dim settings As JsonSerializerSettings = Nothing
        Dim res As String = String.Empty
        Try
            ' Nothing, or a value type's default such as 0, yields an empty string, as does any
            ' serialization error.
            If Not EqualityComparer(Of I).Default.Equals(e, Nothing) Then
                res = JsonConvert.SerializeObject(e)
            End If
        Catch ex As Exception
        End Try
        If a Then
            If res = ResourceStrings.spNPwp1vSo(2606) Then
                Return ResourceStrings.spNPwp1vSo(2614)
            End If
        End If
        Return res
    End Function
    Public Function DeserializeJson(Of T)(a As Object) As T
        Dim settings As JsonSerializerSettings = Nothing
        Dim o As Object = Nothing
        Try
            If Not String.IsNullOrEmpty(CStr(a)) Then
                o = If(settings Is Nothing, JsonConvert.DeserializeObject(Of T)(CStr(a)), JsonConvert.DeserializeObject(Of T)(CStr(a), settings))
            End If
        Catch ex As Exception
        End Try
        Return CType(o, T)
    End Function
    Public Function AdvanceUntilMatch(ByRef a As Integer, b As Integer) As Boolean
        Dim res As Boolean
        ' With b = 3 and a = 0, calls return False, False, True, and a is back at 0.
        a += 1
        If a = b Then
            a = 0
            res = True
        Else
            res = False
        End If
        Return res
    End Function
    Public Function DaysUntilBusinessDay(a As Date) As Integer
        Dim i As Integer = 0
        Do
            i += 1
            ' Weekday with Monday first gives 1 to 5 for Monday to Friday. Counting starts at the
            ' next day, so the result is at least 1: Friday gives 3, Saturday gives 2.
            If Weekday(DateAdd(DateInterval.Day, i, a), FirstDayOfWeek.Monday) < 6 Then
                Return i
            End If
        Loop
    End Function
    Public Sub InvokeOnControl(a As Object, b As Object)
        Dim required As Boolean = a IsNot Nothing AndAlso CType(a, Control).InvokeRequired
        If required Then
            Try
                ' BeginInvoke queues the call and returns at once, so an exception the action
                ' throws on the window's thread is not caught here.
                CType(a, Control).BeginInvoke(CType(b, Global.System.Delegate), Nothing)
            Catch ex As Exception
            End Try
        Else
            Try
                CType(b, System.Action).Invoke()
            Catch ex As Exception
            End Try
        End If
    End Sub
End Module
End Namespace

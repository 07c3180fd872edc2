' Wraps number and date parsing, JSON handling, date arithmetic and UI-thread dispatch so that
' failures come back as fallback values instead of exceptions. ToJsonString defers to
' SerializeToJson, and every Try block here swallows its error, so callers must tell fallbacks
' from real data.
Imports System.Globalization
Imports Newtonsoft.Json
Namespace DataConversion
Module SafeConvert
    Public Function ToJsonString(value As Object) As String
        Dim res As String
        If value IsNot Nothing Then
            res = SerializeToJson(value)
        Else
            ' A null input gives Nothing here, whereas SerializeToJson returns an empty string.
            res = Nothing
        End If
        Return res
    End Function
    Public Function ParseInvariantDouble(value As Object) As Double
        Dim res As Double
        Try
            res = Double.Parse(CStr(value), CultureInfo.InvariantCulture)
        Catch ex As Exception
            ' Null or non-numeric text ends up as 0, indistinguishable from a parsed zero.
            res = 0
        End Try
        Return res
    End Function
    Public Function ParseDateOrNow(value As Object) As Date
        Dim res As Date
        Try
            res = Date.Parse(CStr(value), CultureInfo.InvariantCulture)
        Catch ex As Exception
            res = Now
        End Try
        Return res
    End Function
    Public Function SerializeToJson(Of T)(value As T, Optional a As Boolean = False) As String
        Dim res As String = String.Empty
        Try
            ' A null value, or a serializer exception, leaves the empty-string default in place.
            If Not EqualityComparer(Of T).Default.Equals(value, Nothing) Then
                res = JsonConvert.SerializeObject(value)
            End If
        Catch ex As Exception
        End Try
        If a Then
            ' Only when a is True is one specific resource-string result swapped for another.
            If res = ResourceStrings.spNPwp1vSo(2606) Then
                Return ResourceStrings.spNPwp1vSo(2614)
            End If
        End If
        Return res
    End Function
    Public Function DeserializeJson(Of T)(json As Object) As T
        Dim o As Object = Nothing
        Try
            If Not String.IsNullOrEmpty(CStr(json)) Then
                o = JsonConvert.DeserializeObject(Of T)(CStr(json))
            End If
        Catch ex As Exception
        End Try
        ' With nothing deserialized, CType yields Nothing for reference types and the default,
        ' such as 0, for value types.
        Return CType(o, T)
    End Function
    Public Function AdvanceUntilMatch(ByRef counter As Integer, count As Integer) As Boolean
        Dim res As Boolean
        ' With count = 3 and counter = 0, calls return False, False, True, and counter is back at 0.
        counter += 1
        If counter = count Then
            counter = 0
            res = True
        Else
            res = False
        End If
        Return res
    End Function
    Public Function DaysUntilBusinessDay(fromDate As Date) As Integer
        Dim i As Integer = 0
        Do
            i += 1
            ' Checking starts from the next day, and Monday-first numbering puts Saturday at 6 and
            ' Sunday at 7; from a Friday, i runs 1, 2, 3 and returns 3.
            If Weekday(DateAdd(DateInterval.Day, i, fromDate), FirstDayOfWeek.Monday) < 6 Then
                Return i
            End If
        Loop
    End Function
    Public Sub InvokeOnControl(control As Object, action As Object)
        Dim required As Boolean = control IsNot Nothing AndAlso CType(control, Control).InvokeRequired
        ' Off the UI thread the delegate is queued without waiting; otherwise, including a null
        ' control, it runs at once and must be a System.Action.
        If required Then
            Try
                CType(control, Control).BeginInvoke(CType(action, Global.System.Delegate), Nothing)
            Catch ex As Exception
            End Try
        Else
            Try
                CType(action, System.Action).Invoke()
            Catch ex As Exception
            End Try
        End If
    End Sub
End Module
End Namespace

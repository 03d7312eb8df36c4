' Part of the stand-in for System.Data.OleDb (Jet), written from BabyMonitor's SQL: turns the Jet SQL that the
' program writes into SQLite SQL just before it runs. Dates are kept as 'yyyy-MM-dd HH:mm:ss' text, the form in
' which Mono.Data.Sqlite stores DateTime parameters.
'   'text' and "text"         -> 'text'
'   #date#                    -> 'yyyy-MM-dd HH:mm:ss' (read in the current culture, as the code writes it)
'   Format(x, "yyyy/mm/dd")   -> strftime('%Y/%m/%d', x)   (yyyy mm dd hh nn ss; mm after hh is minutes)
'   DateValue(x)              -> datetime(date(x))
'   UCase(x)                  -> upper(x)
'   a / b                     -> a*1.0/ b                  (Jet's / is never integer division)
'   SELECT [DISTINCT] TOP n   -> ... LIMIT n
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    Friend Module JetSql

        Friend Function Translate(ByVal sql As String) As String
            If sql Is Nothing Then Return ""
            ' Literals are set aside as \u0001n\u0002 so that the rewriting below sees only the SQL around them.
            Dim literals As New List(Of String)
            Dim code As New StringBuilder()
            Dim i As Integer = 0
            While i < sql.Length
                Dim q As Char = sql(i)
                If q = "'"c OrElse q = """"c OrElse q = "#"c Then
                    Dim body As New StringBuilder()
                    Dim j As Integer = i + 1
                    While j < sql.Length
                        If sql(j) = q Then
                            If q <> "#"c AndAlso j + 1 < sql.Length AndAlso sql(j + 1) = q Then
                                body.Append(q)
                                j += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        body.Append(sql(j))
                        j += 1
                    End While
                    Dim text As String = body.ToString()
                    If q = "#"c Then text = JetDate(text)
                    literals.Add(text)
                    code.Append(ChrW(1)).Append(literals.Count - 1).Append(ChrW(2))
                    i = j + 1
                Else
                    code.Append(q)
                    i += 1
                End If
            End While

            Dim s As String = code.ToString()
            s = ReplaceCalls(s, "Format", Function(a)
                                              literals.Add(StrfTime(Literal(a(1), literals)))
                                              Return "strftime(" & ChrW(1) & (literals.Count - 1) & ChrW(2) & ", " & a(0) & ")"
                                          End Function)
            s = ReplaceCalls(s, "DateValue", Function(a) "datetime(date(" & a(0) & "))")
            s = ReplaceCalls(s, "UCase", Function(a) "upper(" & a(0) & ")")
            s = s.Replace("/", "*1.0/")
            Dim top As Match = Regex.Match(s, "\bSELECT(\s+DISTINCT)?\s+TOP\s+(\d+)\s", RegexOptions.IgnoreCase)
            If top.Success Then
                s = s.Remove(top.Index, top.Length).Insert(top.Index, "SELECT" & top.Groups(1).Value & " ") & " LIMIT " & top.Groups(2).Value
            End If
            Return Regex.Replace(s, ChrW(1) & "(\d+)" & ChrW(2),
                                Function(m) "'" & literals(CInt(m.Groups(1).Value)).Replace("'", "''") & "'")
        End Function

        ' A Jet date literal in the stored form; the code writes it with the current culture's Long Date.
        Private Function JetDate(ByVal text As String) As String
            Dim d As DateTime
            If Not DateTime.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then
                d = DateTime.Parse(text, CultureInfo.InvariantCulture)
            End If
            Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        ' The text of a literal placeholder (the format argument of Format).
        Private Function Literal(ByVal arg As String, ByVal literals As List(Of String)) As String
            Dim m As Match = Regex.Match(arg, ChrW(1) & "(\d+)" & ChrW(2))
            Return literals(CInt(m.Groups(1).Value))
        End Function

        ' Jet's Format pattern as a strftime pattern.
        Private Function StrfTime(ByVal jet As String) As String
            Dim afterHour As Boolean = False
            Return Regex.Replace(jet, "yyyy|mm|dd|hh|nn|ss", Function(m)
                                                                  Dim t As String = m.Value.ToLowerInvariant()
                                                                  Dim r As String
                                                                  Select Case t
                                                                      Case "yyyy" : r = "%Y"
                                                                      Case "mm" : r = If(afterHour, "%M", "%m")
                                                                      Case "dd" : r = "%d"
                                                                      Case "hh" : r = "%H"
                                                                      Case "nn" : r = "%M"
                                                                      Case Else : r = "%S"
                                                                  End Select
                                                                  afterHour = (t = "hh")
                                                                  Return r
                                                              End Function, RegexOptions.IgnoreCase)
        End Function

        ' Replaces each call name(args) by what make returns for its top-level arguments, innermost last-first.
        Private Function ReplaceCalls(ByVal s As String, ByVal name As String, ByVal make As Func(Of String(), String)) As String
            Dim pattern As New Regex("(?<![\w.])" & name & "\s*\(", RegexOptions.IgnoreCase Or RegexOptions.RightToLeft)
            Dim m As Match = pattern.Match(s)
            While m.Success
                Dim args As New List(Of String)
                Dim depth As Integer = 0
                Dim start As Integer = m.Index + m.Length
                Dim j As Integer = start
                While j < s.Length
                    Dim c As Char = s(j)
                    If c = "("c Then
                        depth += 1
                    ElseIf c = ")"c AndAlso depth = 0 Then
                        Exit While
                    ElseIf c = ")"c Then
                        depth -= 1
                    ElseIf c = ","c AndAlso depth = 0 Then
                        args.Add(s.Substring(start, j - start).Trim())
                        start = j + 1
                    End If
                    j += 1
                End While
                args.Add(s.Substring(start, j - start).Trim())
                s = s.Substring(0, m.Index) & make(args.ToArray()) & s.Substring(Math.Min(j + 1, s.Length))
                m = pattern.Match(s, m.Index)
            End While
            Return s
        End Function

    End Module

End Namespace

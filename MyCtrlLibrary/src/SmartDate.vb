Imports System.Globalization

''' <summary>
''' On Enter or Tab, ProcessDate turns the text, held in DatIn, into a date reported through
''' ReturnDate; Escape raises UsrEscaped, and both keys are consumed. Text containing a slash is
''' parsed whole, while other digit strings are split by length. One or two digits are a day of this
''' month, except that two digits above 31 split into month and day, so "32" gives month 3, day 2.
''' Three or four digits give month and day this year, so "1225" is month 12, day 25, and five or
''' six digits add a two-digit year. Bad input reports 1/1/1900 with all flags false; Future means
''' after now, BackDate an earlier year.
''' </summary>
Public Class SmartDate
    Inherits TextBox

    Private StifleBeep As Boolean
    Private DatIn As String
    Private DatOut As Date
    Private FutureDate As Boolean
    Private BackDate As Boolean
    Private sv As String
    Private sq As String
    Private slashpos As Integer
    Private mon, da, yer As String

    Public Event ReturnDate(ByVal DateOut As Date, ByVal ValidDate As Boolean, ByVal Future As Boolean, ByVal BackDate As Boolean)

    Public Event UsrEscaped()

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If keyData = Keys.Enter Or keyData = Keys.Tab Then
            DatIn = Me.Text
            ProcessDate()
            Return True
        End If

        If keyData = Keys.Escape Then
            RaiseEvent UsrEscaped()
            Return True
        End If

        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub ProcessDate()
        slashpos = InStr(DatIn, "/")
        If slashpos > 0 Then
            If Not IsDate(DatIn) Then
                RaiseEvent ReturnDate(#1/1/1900#, False, False, False)
            Else
                DatOut = Format(DatIn, "Short Date")
                If DatOut > Now() Then
                    FutureDate = True
                Else
                    FutureDate = False
                End If
                If Year(DatOut) < Year(Now) Then
                    BackDate = True
                Else
                    BackDate = False
                End If
                RaiseEvent ReturnDate(DatOut, True, FutureDate, BackDate)
            End If
        Else
            If Not IsNumeric(DatIn) Then
                RaiseEvent ReturnDate(#1/1/1900#, False, False, False)
            Else
                Select Case Len(DatIn)
                    Case 1
                        mon = Month(Now())
                        da = DatIn
                        yer = Year(Now)
                    Case 2
                        If CInt(DatIn) > 31 Then
                            mon = _Left(DatIn, 1)
                            da = Mid(DatIn, 2, 1)
                            yer = Year(Now)
                        Else
                            mon = Month(Now())
                            da = DatIn
                            yer = Year(Now)
                        End If
                    Case 3
                        mon = _Left(DatIn, 1)
                        da = Mid(DatIn, 2, 2)
                        yer = Year(Now)
                    Case 4
                        mon = _Left(DatIn, 2)
                        da = Mid(DatIn, 3, 2)
                        yer = Year(Now)
                    Case 5
                        mon = _Left(DatIn, 1)
                        da = Mid(DatIn, 2, 2)
                        yer = Mid(DatIn, 4, 2)
                    Case 6
                        mon = _Left(DatIn, 2)
                        da = Mid(DatIn, 3, 2)
                        yer = Mid(DatIn, 5, 2)
                    Case Else
                        mon = ""
                        da = ""
                        yer = ""
                End Select
                Dim parsed As Date
                If Not Date.TryParse(mon & "/" & da & "/" & yer, CultureInfo.InvariantCulture, DateTimeStyles.None, parsed) Then
                    RaiseEvent ReturnDate(#1/1/1900#, False, False, False)
                Else
                    DatOut = parsed
                    If Len(da) = 1 Then da = "0" & da
                    yer = _Right(yer, 2)
                    If DatOut > Now() Then
                        FutureDate = True
                    Else
                        FutureDate = False
                    End If
                    If Year(DatOut) < Year(Now) Then
                        BackDate = True
                    Else
                        BackDate = False
                    End If
                    RaiseEvent ReturnDate(DatOut, True, FutureDate, BackDate)
                End If
            End If
        End If
    End Sub

    Private Function _Right(ByVal Val As String, ByVal Len As Integer)
        Return Val.Substring(Val.Length - Len, Len)
    End Function

    Private Function _Left(ByVal Val As String, ByVal Len As Integer)
        Return Val.Substring(0, Len)
    End Function

End Class

Imports System.IO
Imports Microsoft.Win32

Module Talrovik_general
    Public SelectedGroup As String

    ''' <summary>
    ''' Returns the text after the first "|" on the first line of data\Talrovik_Settings.ini whose
    ''' key equals setting exactly, case included. For example, "Theme|Dark" with setting "Theme"
    ''' gives "Dark". The result is "" when no line matches or the file can't be read.
    ''' </summary>
    Public Function Load_Settings_Ini(ByVal setting As String) As String
        Dim line As String = ""
        Dim key As String
        Dim valore As String = ""
        Try
            Dim reader As System.IO.StreamReader = System.IO.File.OpenText(Application.StartupPath & "\data\Talrovik_Settings.ini")
            Do While reader.Peek >= 0
                line = reader.ReadLine()
                Dim pos As Integer = InStr(line, "|")
                ' A line without "|", such as a blank one, is skipped.
                If pos = 0 Then Continue Do
                key = line.Remove(pos - 1, line.Length - pos + 1)
                line = line.Remove(0, pos)

                If key = setting Then
                    valore = line
                    Exit Do
                End If
            Loop

            reader.Close()
        Catch ex As Exception
        End Try

        Return valore
    End Function

    Public Function Get_PC_Code() As String
        Dim w1, w2, w3 As String
        ' The three hash codes are joined as decimal text. A negative hash adds a "-", which
        ' Code_replacement_x maps like a digit.
        w1 = My.Computer.Info.OSFullName.GetHashCode.ToString
        w2 = My.Computer.Info.OSVersion.GetHashCode.ToString
        w3 = My.Computer.FileSystem.GetDriveInfo("C:").TotalSize.GetHashCode.ToString

        Dim chk As String = w1 & w2 & w3
        Return chk
    End Function

    ''' <summary>
    ''' Hashes pcCode, username and Software joined in that order, maps the hash text through
    ''' Code_replacement_x, and inserts "-" after every fifth character. The result must equal
    ''' Activecode exactly. For example, a 15-character mapped string becomes "AAAAA-BBBBB-CCCCC",
    ''' and any exception makes the check return False.
    ''' </summary>
    Public Function check_l1(ByVal Software As String, ByVal username As String, ByVal pcCode As String, ByVal Activecode As String) As Boolean
        Dim ch1 As Char
        Dim count As Integer
        Dim st, til As String
        Dim s1 As String
        Dim chk As Boolean
        Try
            s1 = pcCode & username & Software
            s1 = Code_replacement_x(s1.GetHashCode.ToString)


            count = 0
            til = ""
            For Each ch1 In s1
                st = ch1
                til = til & ch1
                If count = 4 Then
                    til = til & "-"
                    count = 0
                Else
                    count = count + 1
                End If
            Next

            ' When the length is a multiple of five, the loop leaves a trailing "-" that is
            ' removed here.
            If til.Chars(til.Length - 1) = "-" Then til = til.Remove(til.Length - 1, 1)

            If til = Activecode Then
                chk = True
            Else
                chk = False
            End If
        Catch ex As Exception
            chk = False
        End Try
        Return chk

    End Function

    ''' <summary>
    ''' Each digit or "-" in str1 becomes a fixed three-letter group, and any other character is
    ''' dropped. A string of n such characters therefore gives 3n letters.
    ''' </summary>
    Public Function Code_replacement_x(ByVal str1 As String) As String
        Dim c As Char
        Dim chk1 As String = ""
        Dim st As String
        For Each c In str1
            st = c

            Select Case st
                Case "-"
                    chk1 = chk1 & "QFS"
                Case "0"
                    chk1 = chk1 & "ERY"
                Case "1"
                    chk1 = chk1 & "TSZ"
                Case "2"
                    chk1 = chk1 & "UXB"
                Case "3"
                    chk1 = chk1 & "SMK"
                Case "4"
                    chk1 = chk1 & "DJH"
                Case "5"
                    chk1 = chk1 & "FYU"
                Case "6"
                    chk1 = chk1 & "RPL"
                Case "7"
                    chk1 = chk1 & "HWZ"
                Case "8"
                    chk1 = chk1 & "JZQ"
                Case "9"
                    chk1 = chk1 & "KDR"
            End Select
        Next

        Return chk1

    End Function

    ''' <summary>
    ''' Returns 0 when the stored activation matches. Otherwise it tracks a trial using DX1 (day of
    ''' first run) and DX2 (day of last run), both counted from 1 January 2000. It returns 2 when
    ''' the trial is over, 3 when today is before either stored day, and otherwise 1 or 0 according
    ''' to a second activation check.
    ''' </summary>
    Public Function check_registration_Data() As Integer
        Dim bb As Integer = 0
        Dim regkey As Microsoft.Win32.RegistryKey
        ' CreateSubKey opens the key, creating it if absent, so GetValue below runs against an
        ' existing key.
        regkey = Registry.LocalMachine.CreateSubKey("Software\\TalrovikSoftware\\Zallenia")

        Dim Username As String = ""
        Dim ComputerCode As String = ""
        Dim ActivationCode As String = ""
        If Not regkey.GetValue("Username") Is Nothing Then
            Username = regkey.GetValue("Username").ToString
        End If

        If Not regkey.GetValue("ComputerCode") Is Nothing Then
            ComputerCode = regkey.GetValue("ComputerCode").ToString
        End If
        If Not regkey.GetValue("Activation Code") Is Nothing Then
            ActivationCode = regkey.GetValue("Activation Code").ToString
        End If

        If check_l1("ZalleNia", Username, ComputerCode, ActivationCode) = True Then Return 0

        Dim seconda_reggiData As Microsoft.Win32.RegistryKey

        seconda_reggiData = Registry.LocalMachine.CreateSubKey("Software\\Microsoft\\Wabbe")

        Dim diff As Long
        Dim diff2 As Long
        Dim dtDay As Long
        Dim ultimoGG As Long
        Dim primoGG As Long

        If seconda_reggiData.GetValue("DX1") Is Nothing Then
            ' With day and month both 01, the date reads the same in either day/month order.
            diff = DateDiff(DateInterval.Day, CDate("01/01/2000"), Today())
            seconda_reggiData.SetValue("DX1", diff)
            seconda_reggiData.SetValue("DX2", diff)
        Else
            primoGG = CLng(seconda_reggiData.GetValue("DX1"))
            ultimoGG = CLng(seconda_reggiData.GetValue("DX2"))
            dtDay = DateDiff(DateInterval.Day, CDate("01/01/2000"), Today())
            diff = dtDay - primoGG
            diff2 = dtDay - ultimoGG

            ' With DX1=8000 and DX2=8020, today 8031 gives diff=31 and returns 2, today 8025
            ' passes and stores 8025 in DX2, and today 8010 gives diff2=-10 and returns 3. A
            ' second run on the same day as the last leaves diff2 at 0, so neither branch applies
            ' and DX2 is simply rewritten.
            If diff > 0 And diff2 > 0 Then
                If diff > 30 Then
                    MsgBox("Trial Period expired", MsgBoxStyle.Critical, "ZalleNia")
                    Return 2
                End If
            ElseIf diff < 0 Or diff2 < 0 Then
                MsgBox("Error Date : Trial Period expired", MsgBoxStyle.Critical, "ZalleNia")
                Return 3
            End If
            seconda_reggiData.SetValue("DX2", dtDay)
        End If


        ' Default values are written only when Language is missing. ComputerCode is refreshed on
        ' every call with the current machine's code, so an activation code matches only where
        ' Get_PC_Code gives the same result.
        If regkey.GetValue("Language") Is Nothing Then
            regkey.SetValue("Language", "English")
            regkey.SetValue("Username", "Default")
            regkey.SetValue("Activation Code", "xxxx")
            regkey.SetValue("ComputerCode", Get_PC_Code())
        Else
            regkey.SetValue("ComputerCode", Get_PC_Code())
        End If

        Username = regkey.GetValue("Username").ToString
        ComputerCode = regkey.GetValue("ComputerCode").ToString
        ActivationCode = regkey.GetValue("Activation Code").ToString

        ' This second check reads the values as stored or defaulted above, with the refreshed
        ' ComputerCode.
        If check_l1("ZalleNia", Username, ComputerCode, ActivationCode) = False Then
            Return 1
        End If

        Return 0
    End Function

    ''' <summary>
    ''' Returns 30 minus the days since DX1. For example, DX1=8000 and today 8012 gives 18. The
    ''' result is negative once more than 30 days have passed, and 0 when DX1 has never been
    ''' written.
    ''' </summary>
    Public Function License_GimmeDays() As Long
        Dim first_Day As Long
        Dim days As Long
        Dim dtDay As Long
        Dim diff As Long
        Dim regkey As Microsoft.Win32.RegistryKey

        regkey = Registry.LocalMachine.CreateSubKey("Software\\Microsoft\\Wabbe")
        If regkey.GetValue("DX1") Is Nothing = False Then
            first_Day = CLng(regkey.GetValue("DX1"))
            dtDay = DateDiff(DateInterval.Day, CDate("01/01/2000"), Today())
            diff = dtDay - first_Day
            days = 30 - diff
            Return days
        End If
        Return 0
    End Function

End Module

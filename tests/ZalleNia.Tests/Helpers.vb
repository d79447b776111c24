Imports Microsoft.Win32

' The program runs in this process under Xvfb, from the folder that holds the runner, the tests
' and the program's data folder, as it runs from its own folder.
Friend Module Helpers
    Friend ReadOnly DataDir As String = Path.Combine(Application.StartupPath, "data")

    ''' <summary>A first run: the data folder as shipped, no trial started yet.</summary>
    Friend Sub FreshStart()
        For Each f As String In Directory.GetFiles(DataDir)
            File.Delete(f)
        Next
        File.WriteAllText(Path.Combine(DataDir, "Talrovik_Settings.ini"), "Path_std_enabled|True" & vbLf & "balloon|True" & vbLf)
        Registry.LocalMachine.DeleteSubKeyTree("Software\\Microsoft\\Wabbe", False)
    End Sub

    ''' <summary>The main window, over a data folder that holds these files (name, text, ...).</summary>
    Friend Function OpenMain(ByVal ParamArray files() As String) As Global.ZalleNia.ZalleNia
        FreshStart()
        For i As Integer = 0 To files.Length - 1 Step 2
            File.WriteAllText(Path.Combine(DataDir, files(i)), files(i + 1))
        Next
        Dim f As New Global.ZalleNia.ZalleNia
        f.Show()
        Pump(200)
        Return f
    End Function

    Friend Sub Pump(ByVal ms As Integer)
        Dim t0 As Integer = Environment.TickCount
        Do While Environment.TickCount - t0 < ms
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    Friend Function WaitFor(ByVal cond As Func(Of Boolean)) As Boolean
        Dim t0 As Integer = Environment.TickCount
        Do Until cond()
            If Environment.TickCount - t0 > 15000 Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Return True
    End Function

    ''' <summary>Answers the next modal dialog that opens, from inside its own message loop.</summary>
    Friend Sub Answer(ByVal reply As Action(Of Form))
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal And f.Visible Then
                                       t.Stop()
                                       reply(f)
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    Friend Function Find(Of T As Control)(ByVal parent As Control, ByVal text As String) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso (text Is Nothing OrElse c.Text.Replace("&", "") = text) Then Return DirectCast(c, T)
            Dim inner As T = Find(Of T)(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Friend Sub Click(ByVal f As Form, ByVal button As String)
        Find(Of Button)(f, button).PerformClick()
    End Sub

    ''' <summary>Every text a dialog holds, its message among them, wherever Mono keeps it.</summary>
    Friend Function Texts(ByVal f As Form) As String
        Dim s As String = f.Text
        For Each fi As Reflection.FieldInfo In f.GetType.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If fi.FieldType Is GetType(String) Then s &= "|" & CStr(fi.GetValue(f))
        Next
        For Each c As Control In f.Controls
            s &= "|" & c.Text
        Next
        Return s
    End Function

    ''' <summary>Types on the display as a person would, while this thread goes on pumping messages.</summary>
    Friend Sub TypeKeys(ByVal keys As String)
        Process.Start(New ProcessStartInfo("xdotool", "type --delay 100 " & keys) With {.UseShellExecute = False})
    End Sub
End Module

Imports System.IO

''' <summary>
''' The settings the sends use, saved through the settings window as a user saves them, and the
''' messages the SMTP stand-in accepted, read from its folder.
''' </summary>
Module Mail
    ReadOnly Property Password As String = Environment.GetEnvironmentVariable("SMTP_STANDIN_PASSWORD")
    ReadOnly Property General As String() = Addresses("general", 6)
    ReadOnly Property Finance As String() = Addresses("finance", 6)
    ReadOnly Property Pii As String() = Addresses("pii", 2)
    Private ReadOnly folder As String = Environment.GetEnvironmentVariable("SMTP_STANDIN_FOLDER")
    Private ReadOnly seen As New HashSet(Of String)(Directory.GetFiles(folder, "*.eml"))

    Private Function Addresses(list As String, count As Integer) As String()
        Return Enumerable.Range(1, count).Select(Function(i) list & i & "@hr.example").ToArray()
    End Function

    ''' <summary>The settings window's boxes, in the order of the settings they save.</summary>
    Function Boxes(settings As Form7) As TextBox()
        Return {settings.emphrrep, settings.emphruser, settings.emphrname, settings.emphremail,
                settings.gen1, settings.gen2, settings.gen3, settings.gen4, settings.gen5, settings.gen6,
                settings.fin1, settings.fin2, settings.fin3, settings.fin4, settings.fin5, settings.fin6,
                settings.pii1, settings.pii2}
    End Function

    ''' <summary>Saves the test settings through the settings window, leaving the named addresses blank.</summary>
    Sub SaveSettings(ParamArray blank As String())
        Dim settings = Ui.Open(Of Form7)(Function(start) start.setbutton)
        Dim values = {"rep@hr.example", "hruser", "Pat Rep", "group@hr.example"}.Concat(General).Concat(Finance).Concat(Pii).ToArray()
        For i = 0 To values.Length - 1
            Boxes(settings)(i).Text = If(blank.Contains(values(i)), "", values(i))
        Next
        Ui.ClickAndConfirm(settings.Button1)
        settings.Close()
    End Sub

    ''' <summary>The messages accepted since the last call, oldest first.</summary>
    Function Received() As List(Of Message)
        Dim files = Directory.GetFiles(folder, "*.eml").Where(Function(f) seen.Add(f)).OrderBy(Function(f) f).ToList()
        Return files.Select(Function(f) New Message(File.ReadAllText(f))).ToList()
    End Function
End Module

''' <summary>One accepted message: its headers, unfolded, and its body.</summary>
Class Message
    Private ReadOnly headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    ReadOnly Property Body As String

    Sub New(text As String)
        Dim parts = text.Split({vbCrLf & vbCrLf}, 2, StringSplitOptions.None)
        Body = parts(1)
        For Each line In parts(0).Replace(vbCrLf & " ", " ").Replace(vbCrLf & vbTab, " ").Split({vbCrLf}, StringSplitOptions.None)
            Dim colon = line.IndexOf(":"c)
            headers(line.Substring(0, colon)) = line.Substring(colon + 1).Trim()
        Next
    End Sub

    Function Header(name As String) As String
        Return If(headers.ContainsKey(name), headers(name), "")
    End Function

    Function List(name As String) As String()
        Return Header(name).Split({","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(a) a.Trim()).ToArray()
    End Function
End Class

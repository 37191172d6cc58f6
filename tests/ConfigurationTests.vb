Imports System.IO
Imports System.Reflection
Imports System.Text
Imports EasyPrint
Imports Xunit

''' <summary>
''' Drives the real Configuration window against General's default instance, each test in a
''' folder of its own that holds its config.txt.
''' </summary>
Public Class ConfigurationTests

    Private ReadOnly general As General
    ''' <summary>
    ''' Holds the text of each message box that Answer closed, in the order the timer found them.
    ''' Tests compare the whole list, so an unexpected box fails them.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)

    ''' <summary>
    ''' Under Mono only the first RadioButton.Select() on a form that is not shown checks the
    ''' button, so each test starts with a new default instance of General.
    ''' </summary>
    Public Sub New()
        ' Setting the My.Forms default instance to Nothing makes the next read create a new
        ' General, so no RadioButton state carries over from an earlier test.
        Global.EasyPrint.My.MyProject.Forms.General = Nothing
        general = Global.EasyPrint.My.MyProject.Forms.General
        ' A random temporary folder becomes the current directory, so the relative config.txt used
        ' by WriteConfig and by the window belongs to this test alone.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
    End Sub

    ''' <summary>Writes the 69 lines that the load reads, "1" for each but the given ones.</summary>
    Private Shared Sub WriteConfig(ParamArray changes As (Line As Integer, Text As String)())
        ' Each change's Line is a zero-based index, so (0, "My Shop") replaces the first of the 69
        ' lines.
        Dim lines = Enumerable.Repeat("1", 69).ToArray()
        For Each change In changes
            lines(change.Line) = change.Text
        Next
        ' The file is written as UTF-16 with a byte order mark, and the template test reads it
        ' back with the same encoding.
        File.WriteAllLines("config.txt", lines, Encoding.Unicode)
    End Sub

    ''' <summary>Runs the action while a timer notes and closes each message box that it shows.</summary>
    Private Sub Answer(action As Action)
        ' A Windows Forms timer ticks on the UI thread whenever messages are pumped, which a modal
        ' message box does, so it can close boxes shown while action is still running.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' ToList takes a copy because Close changes OpenForms. The text is read by
                    ' reflection from the non-public msgbox_text field.
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
    End Sub

    Private Function Open() As Configuration
        Dim window As New Configuration()
        ' Show runs the window's load, which may raise message boxes, so it goes through Answer.
        Answer(AddressOf window.Show)
        Return window
    End Function

    <Fact>
    Public Sub Load_fills_the_window_and_General()
        ' Index 13 holds 12.7, which General keeps while NumericUpDown4 shows 12. Index 61, "a b
        ' c" with two spaces, splits into four values, one of them empty.
        WriteConfig((0, "My Shop"), (4, "http://localhost/orders"), (6, "2"), (13, "12.7"), (61, "a b  c"), (62, "0"), (63, "1"))
        Dim window = Open()
        Assert.Empty(messages)
        Assert.Equal("My Shop", window.TextBox_First_Head_Line.Text)
        Assert.Equal("My Shop", general.headtext.Text)
        Assert.Equal("My Shop", general.Head_Text_Line_1)
        Assert.Equal("http://localhost/orders", window.TextBox_url.Text)
        Assert.Equal("http://localhost/orders", general.remote_url)
        Assert.Equal(12.7D, general.from_top_number)
        Assert.Equal(12D, window.NumericUpDown4.Value)
        Assert.True(window.RadioButton2.Checked)
        Assert.True(general.RadioButton2.Checked)
        Assert.False(window.CheckBox_Activate_on_Start.Checked)
        Assert.True(window.CheckBox_Print_logo.Checked)
        Assert.Equal({"a", "b", "", "c"}, general.public_array_ignore_values)
    End Sub

    <Fact>
    Public Sub Save_writes_what_the_next_load_reads()
        WriteConfig()
        Dim window = Open()
        window.TextBox_First_Head_Line.Text = "Shop"
        window.NumericUpDown6.Value = 10
        window.NumericUpDown7.Value = 20
        window.RadioButton3.Checked = True
        window.CheckBox_Hide_Extra_Fields.Checked = False
        window.TextBox9.Text = "x y"
        ' Button3 saves, and the following Open loads config.txt again, so each assertion checks a
        ' value that went through the file.
        Answer(AddressOf window.Button3.PerformClick)
        Dim again = Open()
        Assert.Equal({"Configuratin file has been saved succesfully!"}, messages)
        Assert.Equal("Shop", again.TextBox_First_Head_Line.Text)
        Assert.Equal(10D, again.NumericUpDown6.Value)
        Assert.Equal(10D, general.Line_distance_from_first_line)
        Assert.Equal(20D, again.NumericUpDown7.Value)
        Assert.Equal(20D, general.Line_distance_from_second_line)
        Assert.True(again.RadioButton3.Checked)
        Assert.False(again.CheckBox_Hide_Extra_Fields.Checked)
        Assert.Equal({"x", "y"}, general.public_array_ignore_values)
    End Sub

    <Fact>
    Public Sub Save_in_template_mode_keeps_placeholders_in_the_file()
        WriteConfig()
        ' Template mode is set before Open, so the window and General take the URL and password
        ' from these fields, while the saved file keeps placeholders at indexes 4 and 54.
        general.set_script_url_by_template = True
        general.check_for_order_script_url = "http://localhost/script"
        general.script_password = "secret"
        Dim window = Open()
        Answer(AddressOf window.Button3.PerformClick)
        Dim lines = File.ReadAllLines("config.txt", Encoding.Unicode)
        Assert.Equal("Template_URL", lines(4))
        Assert.Equal("Template_PassWord", lines(54))
        Assert.Equal("http://localhost/script", window.TextBox_url.Text)
        Assert.Equal("http://localhost/script", general.remote_url)
        Assert.Equal("secret", window.TextBox7.Text)
        Assert.Equal("secret", general.pass_word)
    End Sub

    <Fact>
    Public Sub Reload_replaces_unsaved_edits()
        WriteConfig((0, "From file"))
        Dim window = Open()
        window.TextBox_First_Head_Line.Text = "edited"
        ' Button1 loads config.txt again, replacing the edit made in the text box.
        Answer(AddressOf window.Button1.PerformClick)
        Assert.Equal("From file", window.TextBox_First_Head_Line.Text)
    End Sub

    <Fact>
    Public Sub Load_errors_show_the_message_keep_what_was_read_and_free_the_file()
        ' No config.txt exists yet in the new folder, so this Open gives the first of the two
        ' expected error messages.
        Open()
        ' The value 99999 at index 14 stops the load. Index 0, read before it, is kept, while the
        ' text at index 59 never reaches TextBox_Note.
        WriteConfig((0, "Before"), (14, "99999"), (59, "After"))
        Dim window = Open()
        Assert.Equal("Before", general.Head_Text_Line_1)
        Assert.Equal("", window.TextBox_Note.Text)
        Assert.Equal({"There an error in config file!", "There an error in config file!"}, messages)
        ' Opening with FileShare.None throws if the load left the file open, so this shows it was
        ' released after the error.
        File.Open("config.txt", FileMode.Open, FileAccess.ReadWrite, FileShare.None).Dispose()
    End Sub

    <Fact>
    Public Sub Close_leaves_the_file_as_it_was()
        WriteConfig()
        Dim before = File.ReadAllBytes("config.txt")
        Dim window = Open()
        window.TextBox_First_Head_Line.Text = "edited"
        ' Button2 closes the window without saving, and the byte comparison confirms that nothing
        ' was written.
        window.Button2.PerformClick()
        Assert.True(window.IsDisposed)
        Assert.Equal(before, File.ReadAllBytes("config.txt"))
    End Sub

End Class

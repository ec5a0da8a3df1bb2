Imports System.Reflection
Imports Xunit
Imports PassGenerator

' Drives the default Form1 instance that Module1 itself uses, shown so that Form1_Load runs.
Public Class Form1Tests
    ''' <summary>
    ''' The expected title of Form1 and of the about box, and the expected start of the first line
    ''' of an exported file.
    ''' </summary>
    Private Const Caption As String = "Генератор За Пароли"
    ''' <summary>
    ''' The character set expected when only CheckBox4 is ticked; every character of such a password
    ''' must occur in this string.
    ''' </summary>
    Private Const Others As String = "=!@$%&+-?()[]{}"

    ' Runs body on a new STA thread, whose default Form1 is a fresh one.
    Private Shared Sub OnForm(body As Action(Of Form1))
        ' An exception thrown on the worker thread would not reach xUnit, so it is caught into
        ' this variable and raised again only after Join returns.
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Dim form = PassGenerator.My.MyProject.Forms.Form1
                Try
                    form.Show()
                    body(form)
                Catch ex As Exception
                    failure = ex
                Finally
                    ' Dispose runs in Finally whether body passed or threw, so a failed assertion
                    ' leaves no window open on the finished thread.
                    form.Dispose()
                End Try
            End Sub)
        ' WinForms controls, the clipboard and the save dialog need a single-threaded apartment,
        ' and Join blocks the test until body and cleanup are done.
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        ' Wrapping failure.ToString() in a new exception carries the worker's exception type,
        ' message and stack trace into the test failure.
        If failure IsNot Nothing Then Throw New Exception(failure.ToString())
    End Sub

    ' Does act while a timer hands the first window it opens to answer, and closes any window
    ' still open a tick later, so that no test waits on a dialog. Returns that first window.
    Private Shared Function Answering(act As Action, answer As Action(Of Form)) As Form
        Dim first As Form = Nothing
        ' The timer ticks through the message loop that a modal window runs while act is blocked,
        ' so the handler runs on the dialog's own thread every 200 ms.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                ' ToArray takes a snapshot because answer or Close can change
                ' Application.OpenForms during the loop, and Form1 is never handed on or closed.
                For Each open In Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f IsNot Form1).ToArray()
                    ' The first window seen by any tick goes to answer, and any other window found
                    ' on a later tick is closed.
                    If first Is Nothing Then
                        first = open
                        answer(open)
                    Else
                        open.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
        ' This is Nothing if no window other than Form1 opened while act ran.
        Return first
    End Function

    ''' <summary>
    ''' Reads the non-public instance field msgbox_text of the box's own type; GetField returns
    ''' Nothing when the type has no such field, and GetValue then throws.
    ''' </summary>
    Private Shared Function MessageOf(box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function

    ''' <summary>
    ''' Turns the list entries into strings so they compare with literals, arrays and file lines.
    ''' </summary>
    Private Shared Function Items(form As Form1) As String()
        Return form.ListBox1.Items.Cast(Of Object)().Select(Function(i) CStr(i)).ToArray()
    End Function

    <Fact>
    Public Sub StartShowsLengthThreeWithCopyAndExportOff()
        ' Checks the state after Form1_Load: the title, length 3, and copy and export turned off
        ' while no password exists.
        OnForm(Sub(form)
                   Assert.Equal(Caption, form.Text)
                   Assert.Equal(3D, form.NumericUpDown1.Value)
                   Assert.False(form.Copy1.Enabled)
                   Assert.False(form.Copy2.Enabled)
                   Assert.False(form.ExportT.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub GenerateMakesPasswordOfTickedSetsAndCountsIt()
        OnForm(Sub(form)
                   form.CheckBox1.Checked = True
                   form.CheckBox3.Checked = True
                   form.Button1.PerformClick()
                   ' Reading the count after the first click makes the later check hold whatever
                   ' value the count starts from.
                   Dim made = CInt(form.statuscount.Text)
                   form.Button1.PerformClick()
                   Dim password = form.TextBox1.Text

                   Assert.Equal(3, password.Length)
                   Assert.All(password, Sub(c) Assert.True(Char.IsDigit(c) OrElse (c >= "a"c AndAlso c <= "z"c)))
                   ' Three lines: the header for length 3 and then the two passwords.
                   Assert.Equal(3, Items(form).Length)
                   Assert.Equal("- - - 3 - - -", Items(form)(0))
                   ' The newest password is expected to be the selected line.
                   Assert.Equal(password, form.ListBox1.SelectedItem)
                   Assert.Equal(password.Count(AddressOf Char.IsLower).ToString(), form.let1.Text)
                   Assert.Equal("0", form.let2.Text)
                   Assert.Equal(password.Count(AddressOf Char.IsDigit).ToString(), form.let3.Text)
                   Assert.Equal("0", form.let4.Text)
                   Assert.Equal((made + 1).ToString(), form.statuscount.Text)
                   Assert.True(form.Copy1.Enabled AndAlso form.Copy2.Enabled AndAlso form.ExportT.Enabled)
                   ' 26 + 10 characters at length 3.
                   Assert.Equal("46656", form.combs.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachSetAloneFillsTheLongestLengthAndCountsOnlyThisRun()
        OnForm(Sub(form)
                   ' Each pass ticks only box i at length 255, and the three other counters must
                   ' read "0", so the counts cover only the latest password.
                   form.NumericUpDown1.Value = 255
                   Dim boxes = {form.CheckBox1, form.CheckBox2, form.CheckBox3, form.CheckBox4}
                   Dim counters = {form.let1, form.let2, form.let3, form.let4}
                   Dim sets = {"abcdefghijklmnopqrstuvwxyz", "ABCDEFGHIJKLMNOPQRSTUVWXYZ", "0123456789", Others}
                   For i = 0 To 3
                       For Each box In boxes
                           box.Checked = box Is boxes(i)
                       Next
                       Dim allowed = sets(i)
                       form.Button1.PerformClick()
                       Assert.Equal(255, form.TextBox1.Text.Length)
                       Assert.All(form.TextBox1.Text, Sub(c) Assert.Contains(c.ToString(), allowed))
                       For j = 0 To 3
                           Assert.Equal(If(j = i, "255", "0"), counters(j).Text)
                       Next
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub GenerateWithNoSetTickedWarnsAndAddsNothing()
        ' With no set ticked the click must only open a message box, which Answering closes and
        ' returns so its text can be read.
        OnForm(Sub(form)
                   Dim box = Answering(Sub() form.Button1.PerformClick(), Sub(d) d.Close())
                   Assert.Equal("Няма избрана поне една опция за символи !", MessageOf(box))
                   Assert.Empty(Items(form))
                   Assert.Equal("", form.TextBox1.Text)
                   Assert.False(form.Copy1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub NewLengthStartsNewHeaderAndSameLengthKeepsIt()
        OnForm(Sub(form)
                   form.CheckBox2.Checked = True
                   form.Button1.PerformClick()
                   form.Button1.PerformClick()
                   ' Two clicks at length 3 give a header and two passwords, and length 7 adds a
                   ' new header and one password: five lines, the new header at index 3.
                   form.NumericUpDown1.Value = 7
                   form.Button1.PerformClick()
                   Dim list = Items(form)
                   Assert.Equal(5, list.Length)
                   Assert.Equal("- - - 3 - - -", list(0))
                   Assert.Equal("- - - 7 - - -", list(3))
                   Assert.Equal(7, list(4).Length)
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyPutsPasswordAndSelectedLineOnClipboard()
        OnForm(Sub(form)
                   form.CheckBox1.Checked = True
                   form.Button1.PerformClick()
                   form.Copy1.PerformClick()
                   Assert.Equal(form.TextBox1.Text, Clipboard.GetText())
                   ' Index 0 is the header line, so Copy2 is shown to copy the selected line
                   ' rather than the password.
                   form.ListBox1.SelectedIndex = 0
                   form.Copy2.PerformClick()
                   Assert.Equal("- - - 3 - - -", Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Public Sub ClearEmptiesListAndCountAndStartsNewHeader()
        OnForm(Sub(form)
                   form.CheckBox3.Checked = True
                   form.Button1.PerformClick()
                   ' TextBox1 keeps its password, so Copy1 stays on while the buttons that use the
                   ' list go off, and the next click starts at a fresh header with a count of 1.
                   form.ClearL.PerformClick()
                   Assert.Empty(Items(form))
                   Assert.Equal("0", form.statuscount.Text)
                   Assert.False(form.Copy2.Enabled)
                   Assert.False(form.ExportT.Enabled)
                   Assert.True(form.Copy1.Enabled)
                   form.Button1.PerformClick()
                   Assert.Equal("- - - 3 - - -", Items(form)(0))
                   Assert.Equal("1", form.statuscount.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExportWritesHeaderAndEveryListLine()
        ' The Guid gives each run its own file under the temp folder, and the file is deleted
        ' after the form thread ends.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        OnForm(Sub(form)
                   form.CheckBox1.Checked = True
                   form.Button1.PerformClick()
                   form.NumericUpDown1.Value = 4
                   form.Button1.PerformClick()
                   Answering(Sub() form.ExportT.PerformClick(),
                             Sub(dialog)
                                 ' The file name box is found as the ComboBox whose text is still
                                 ' empty, and the save is confirmed by the button captioned
                                 ' "Save".
                                 dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = path
                                 dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
                             End Sub)
                   Dim lines = IO.File.ReadAllLines(path)
                   ' Expected lines: one line starting with Caption, then the list in order, that
                   ' is, header 3, a password, header 4 and a password.
                   Assert.StartsWith(Caption, lines(0))
                   Assert.Equal(Items(form), lines.Skip(1).ToArray())
               End Sub)
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub FileMenuShowsAuthorAndCloses()
        OnForm(Sub(form)
                   ' The about box is closed at once, and its title and message are checked after
                   ' it returns.
                   Dim box = Answering(Sub() form.AboutToolStripMenuItem.PerformClick(), Sub(d) d.Close())
                   Assert.Equal(Caption, box.Text)
                   Assert.Contains("@", MessageOf(box))
                   ' Exit must dispose Form1, and the later Dispose in OnForm is then called on a
                   ' form that is already disposed.
                   form.ExitToolStripMenuItem.PerformClick()
                   Assert.True(form.IsDisposed)
               End Sub)
    End Sub
End Class

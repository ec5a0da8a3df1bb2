''' <summary>
''' Builds random strings from the character sets ticked on Form1, adds each one to its list box and
''' shows how many characters came from each set, a run count and the number of possible strings.
''' generate_az takes random character codes, keeps those in a ticked set and stops at maxlength
''' characters, then calls scroll and labels. maxlength and the counters are module-level fields
''' that must hold their values before generate_az or CalculateCombs runs.
''' </summary>
Module Module1
    Public symbolchr As String
    Public simvol As String
    Public maxlength As String
    Public oncelist As Double

    ''' <summary>
    ''' Characters taken from each set in the latest run; Form1.Button1_Click zeroes them first.
    ''' </summary>
    Public azcaps As String = 0
    Public azsmall As String = 0
    Public nums As String = 0
    Public others As String = 0
    Private SecureRng As New System.Security.Cryptography.RNGCryptoServiceProvider
    Public secondsdigit As String
    Public cikul As String = 0

    Public getitem As String

    ''' <summary>
    ''' Four random bytes are read as an unsigned 32-bit number and divided by 2^32, so the result
    ''' is at least 0 and below 1; 2147483648 gives exactly 0.5.
    ''' </summary>
    Private Function SecureRnd() As Double
        Dim bytes(3) As Byte
        SecureRng.GetBytes(bytes)
        Return BitConverter.ToUInt32(bytes, 0) / 4294967296.0
    End Function

    Function generate_az() As Integer

        ' The button stays disabled while drawing and is enabled again just before the Return that
        ' ends a finished run.
        Form1.Button1.Enabled = False


        Form1.TextBox1.Text = ""
        symbolchr = ""
        secondsdigit = ""
        On Error Resume Next

        ' Draws go on until maxlength characters are accepted; a ticked set always lets that happen.
        Do
            ' TimeString has the form HH:mm:ss, so index 7 is the last seconds digit, which Val
            ' turns into a number from 0 to 9.
            secondsdigit = Val(Microsoft.VisualBasic.DateAndTime.TimeString.Chars(7))

            ' SecureRnd is below 1 and secondsdigit is 0 to 9, so simvol runs from 0 to 133. For example,
            ' 0.5 and secondsdigit = 3 give Int(65.5) = 65. Draws outside the ticked ranges are dropped.
            simvol = Int(125 * SecureRnd() + secondsdigit)
            '65-90 A-Z 97-122  num 48-57
            If Form1.CheckBox3.Checked = True Then
                ' The accepted ranges do not overlap, so each draw adds at most one character and
                ' the length check below is met exactly.
                If simvol >= 48 And simvol <= 57 Then
                    symbolchr = symbolchr + Chr(simvol)
                    ' nums is a String, so "0" + 1 is converted to the number 1 and stored back as
                    ' "1".
                    nums = nums + 1
                End If
            End If

            If Form1.CheckBox2.Checked = True Then
                If simvol >= 65 And simvol <= 90 Then
                    symbolchr = symbolchr + Chr(simvol)
                    azcaps = azcaps + 1
                End If
            End If

            If Form1.CheckBox1.Checked = True Then
                If simvol >= 97 And simvol <= 122 Then
                    symbolchr = symbolchr + Chr(simvol)
                    azsmall = azsmall + 1
                End If
            End If

            If Form1.CheckBox4.Checked = True Then
                ' These fifteen codes form the punctuation set, matching the 15 in CalculateCombs;
                ' 123 and 125 are reachable because simvol goes up to 133.
                If simvol = 61 Or simvol = 33 Or simvol = 64 Or simvol = 36 Or simvol = 37 Or simvol = 38 Or simvol = 43 Or simvol = 45 Or simvol = 63 Or simvol = 40 Or simvol = 41 Or simvol = 91 Or simvol = 93 Or simvol = 123 Or simvol = 125 Then
                    symbolchr = symbolchr + Chr(simvol)
                    others = others + 1
                End If
            End If

            If symbolchr.Length = maxlength Then
                Form1.Button1.Enabled = True
                Form1.ListBox1.Items.Add(symbolchr)
                Form1.TextBox1.Text = symbolchr
                scroll()
                labels()
                Return 0
            End If
        Loop

        Form1.Button1.Enabled = True

    End Function
    Function scroll() As Integer
        On Error Resume Next
        ' On an empty list this sets -1, which clears the selection; otherwise the newest entry is
        ' selected and scrolled into view.
        Form1.ListBox1.SelectedIndex = Form1.ListBox1.Items.Count - 1
        Return 0
    End Function
    Function labels() As Integer
        Form1.let1.Text = azsmall
        Form1.let2.Text = azcaps
        Form1.let3.Text = nums
        Form1.let4.Text = others

        ' cikul rises once for each finished generation.
        cikul = cikul + 1
        Form1.statuscount.Text = cikul
        Return 0
    End Function
    Function exporttxt() As Integer
        getitem = "Генератор За Пароли  Автор: Иван Петров - ivan.petrov@mail.example"
        ' Each entry goes on its own line after the header, so two entries give three lines.
        For iii As Int32 = 0 To Form1.ListBox1.Items.Count - 1


            getitem = getitem + vbCrLf _
                  & Form1.ListBox1.Items(iii)


        Next

        Dim Dialog As New SaveFileDialog
        Dialog.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
        Dialog.DefaultExt = "txt"

        ' Nothing is written if the dialog is cancelled.
        If Dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim objStreamWriter As New System.IO.StreamWriter(Dialog.FileName)
            objStreamWriter.WriteLine(getitem)
            objStreamWriter.Close()

        End If

    End Function


    Public az1 As String
    Public az2 As String
    Public num10 As String
    Public chrss As String
    Function CalculateCombs() As Integer
        ' Each size is reset to 0 first, so an unticked set adds nothing to the sum.
        az1 = 0
        az2 = 0
        num10 = 0
        chrss = 0
        If Form1.CheckBox1.Checked = True Then
            az1 = 26
        End If
        If Form1.CheckBox2.Checked = True Then
            az2 = 26
        End If
        If Form1.CheckBox3.Checked = True Then
            num10 = 10
        End If
        If Form1.CheckBox4.Checked = True Then
            chrss = 15
        End If
        ' With no box ticked, combs keeps its earlier text.
        If Form1.CheckBox1.Checked = True Or Form1.CheckBox2.Checked = True Or Form1.CheckBox3.Checked = True Or Form1.CheckBox4.Checked = True Then
            ' The ticked sets' sizes are summed and the sum is raised to the length. With lowercase
            ' and digits at length 2 this gives 36^2 = 1296.
            Form1.combs.Text = (Val(az1) + Val(az2) + Val(num10) + Val(chrss)) ^ maxlength
        End If

    End Function


End Module

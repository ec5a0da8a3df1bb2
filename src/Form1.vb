' Form1 wires the password generator's buttons and menus to shared state and routines supplied
' through Module1. Generate resets four counters and their labels, calls generate_az, then
' CalculateCombs. The shared flag oncelist is -1 whenever a new length header is owed in ListBox1:
' on load, after a length change, or after the list is cleared. It drops to 0 after a generation,
' so each length gets one header.
Imports PassGenerator.Module1

Public Class Form1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CheckBox1.Checked Or CheckBox2.Checked Or CheckBox3.Checked Or CheckBox4.Checked Then
            ' With length 8 set, the first click adds "- - - 8 - - -"; later clicks add no header
            ' until the length changes or the list is cleared.
            If oncelist = -1 Then ListBox1.Items.Add("- - - " & maxlength & " - - -")
            ' Counters and their labels restart at zero before every generation.
            azsmall = 0
            azcaps = 0
            nums = 0
            others = 0
            let1.Text = 0
            let2.Text = 0
            let3.Text = 0
            let4.Text = 0
            generate_az()
            oncelist = 0
            ' The copy and export buttons stay disabled until a first generation succeeds.
            Copy1.Enabled = True
            Copy2.Enabled = True
            ExportT.Enabled = True
        Else
            MsgBox("Няма избрана поне една опция за символи !", MsgBoxStyle.Critical, "Генератор За Пароли")
        End If
        ' CalculateCombs runs even when no option is checked.
        CalculateCombs()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        maxlength = NumericUpDown1.Value
        ' Requests a fresh header for the new length on the next generation.
        oncelist = -1
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigning 3 raises ValueChanged only if the value differs, so oncelist is also set
        ' explicitly below.
        NumericUpDown1.Value = 3
        oncelist = -1
        Copy1.Enabled = False
        Copy2.Enabled = False
        ExportT.Enabled = False
    End Sub

    Private Sub Copy1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy1.Click
        Clipboard.SetText(TextBox1.Text)
    End Sub

    Private Sub Copy2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copy2.Click
        If ListBox1.SelectedItem IsNot Nothing Then Clipboard.SetText(ListBox1.SelectedItem)
    End Sub

    Private Sub ClearL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearL.Click
        If Not ListBox1.Items.Count = 0 Then
            ListBox1.Items.Clear()
            ' Resets the shared count and its status label; Copy1 stays enabled because TextBox1
            ' keeps its text.
            cikul = 0
            statuscount.Text = cikul
            oncelist = -1
            Copy2.Enabled = False
            ExportT.Enabled = False
        End If
    End Sub

    Private Sub ExportT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportT.Click
        If Not ListBox1.Items.Count = 0 Then exporttxt()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("Иван Петров" & vbNewLine & "author@mail.example", MsgBoxStyle.Information, "Генератор За Пароли")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
    End Sub
End Class

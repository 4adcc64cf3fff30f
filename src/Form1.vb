''' <summary>
''' A tabbed notepad window with ten text tabs, plus two further tabs that host a PDF viewer control
''' and another viewer control. Every toolbar command acts on the active tab through a Select Case
''' on TabControl1.SelectedIndex. Indexes 0 to 9 map to TextBox1 to TextBox10 (or TabPage1 to
''' TabPage10), and any other index shows a generic error. TabControl1_SelectedIndexChanged keeps
''' the toolbar in step with that mapping. The demo field is read at load and on each tab change,
''' and when True it locks tabs three to ten and both save commands.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Fixed at False here, so the locking branch in Form1_Load and the demo branch of the
    ''' tab-change handler run only if this initializer is changed. Each Form1 instance carries its
    ''' own copy.
    ''' </summary>
    Dim demo As Boolean = False

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Writes the notice into TextBox3 once and copies it to TextBox4 through TextBox10. It
        ' then disables those boxes, leaving only TextBox1 and TextBox2 editable, and turns off
        ' the single-tab and all-tab save buttons.
        If demo = True Then

            TextBox3.Text = "This tab has been disabled in the free version"
            TextBox4.Text = TextBox3.Text
            TextBox5.Text = TextBox3.Text
            TextBox6.Text = TextBox3.Text
            TextBox7.Text = TextBox3.Text
            TextBox8.Text = TextBox3.Text
            TextBox9.Text = TextBox3.Text
            TextBox10.Text = TextBox3.Text


            TextBox3.Enabled = False
            TextBox4.Enabled = False
            TextBox5.Enabled = False
            TextBox6.Enabled = False
            TextBox7.Enabled = False
            TextBox8.Enabled = False
            TextBox9.Enabled = False
            TextBox10.Enabled = False

            ToolStripButton12.Enabled = False
            ToolStripButton13.Enabled = False

            Me.Text = "MultiPad Free - TWO TABS ONLY"

        End If

        ' Startup is shown modelessly on top of this form whenever the FirstUsage setting is True.
        ' Nothing here clears that setting, so the window appears on every load until other code
        ' changes it.
        If My.Settings.FirstUsage = True Then

            Dim startupScreen As New Startup
            startupScreen.Show()
            startupScreen.BringToFront()

        End If

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click

        Dim aboutBox As New AboutBox1
        aboutBox.Show()

    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click

        ' Opens a separate Form1 with its own tabs and text. Its Form1_Load runs again, so the
        ' FirstUsage check repeats for the new window.
        Dim newWindow As New Form1
        newWindow.Show()

    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click

        ' InputBox returns an empty string both when the box is left blank and when Cancel is
        ' pressed, so either case ends in the warning below and leaves the tab name unchanged.
        Dim title As String = InputBox("Enter tab name", "MultiPad")

        If title = String.Empty Then

            MsgBox("No title entered", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        ' Index n renames TabPage(n+1); for example, index 3 renames TabPage4. Index -1 (no tab
        ' selected) and any index above 9 fall to Case Else.
        Select Case TabControl1.SelectedIndex

            Case 0
                TabPage1.Text = title
            Case 1
                TabPage2.Text = title
            Case 2
                TabPage3.Text = title
            Case 3
                TabPage4.Text = title
            Case 4
                TabPage5.Text = title
            Case 5
                TabPage6.Text = title
            Case 6
                TabPage7.Text = title
            Case 7
                TabPage8.Text = title
            Case 8
                TabPage9.Text = title
            Case 9
                TabPage10.Text = title

            Case Else
                MsgBox("An unknown error has occurred", MsgBoxStyle.Exclamation)

        End Select

    End Sub

    Private Sub ToolStripButton16_Click(sender As Object, e As EventArgs) Handles ToolStripButton16.Click

        Me.Close()

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged

        ' Both branches apply the same rule: enable the text commands on indexes 0 to 9 and
        ' disable them on 10 and 11. The demo branch never touches ToolStripButton12, so it stays
        ' as Form1_Load left it.
        If demo = False Then

            Select Case TabControl1.SelectedIndex

                Case 10

                    ToolStripButton2.Enabled = False
                    ToolStripButton3.Enabled = False
                    ToolStripButton6.Enabled = False
                    ToolStripButton7.Enabled = False
                    ToolStripButton10.Enabled = False
                    ToolStripButton12.Enabled = False
                    ToolStripButton14.Enabled = False

                Case 11

                    ToolStripButton2.Enabled = False
                    ToolStripButton3.Enabled = False
                    ToolStripButton6.Enabled = False
                    ToolStripButton7.Enabled = False
                    ToolStripButton10.Enabled = False
                    ToolStripButton12.Enabled = False
                    ToolStripButton14.Enabled = False

                    ' ToolStripButton4 opens a file into AxViewer1, so it is made visible on index
                    ' 11 and hidden by Case Else. Case 10 leaves its visibility unchanged.
                    ToolStripButton4.Visible = True

                Case Else

                    ToolStripButton2.Enabled = True
                    ToolStripButton3.Enabled = True
                    ToolStripButton6.Enabled = True
                    ToolStripButton7.Enabled = True
                    ToolStripButton10.Enabled = True
                    ToolStripButton12.Enabled = True
                    ToolStripButton14.Enabled = True

                    ToolStripButton4.Visible = False

            End Select

        ElseIf demo = True Then

            Select Case TabControl1.SelectedIndex

                Case 10

                    ToolStripButton2.Enabled = False
                    ToolStripButton3.Enabled = False
                    ToolStripButton6.Enabled = False
                    ToolStripButton7.Enabled = False
                    ToolStripButton10.Enabled = False
                    ToolStripButton14.Enabled = False

                Case 11

                    ToolStripButton2.Enabled = False
                    ToolStripButton3.Enabled = False
                    ToolStripButton6.Enabled = False
                    ToolStripButton7.Enabled = False
                    ToolStripButton10.Enabled = False
                    ToolStripButton14.Enabled = False

                    ToolStripButton4.Visible = True

                Case Else

                    ToolStripButton2.Enabled = True
                    ToolStripButton3.Enabled = True
                    ToolStripButton6.Enabled = True
                    ToolStripButton7.Enabled = True
                    ToolStripButton10.Enabled = True
                    ToolStripButton14.Enabled = True

                    ToolStripButton4.Visible = False

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Undo, Cut, Copy, Paste, Clear and the date stamp below all share this index-to-TextBox
    ''' mapping, where index 0 reaches TextBox1 and index 9 reaches TextBox10. Case Else covers any
    ''' index outside 0 to 9.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click

        Select Case TabControl1.SelectedIndex

            Case 0
                TextBox1.Undo()
            Case 1
                TextBox2.Undo()
            Case 2
                TextBox3.Undo()
            Case 3
                TextBox4.Undo()
            Case 4
                TextBox5.Undo()
            Case 5
                TextBox6.Undo()
            Case 6
                TextBox7.Undo()
            Case 7
                TextBox8.Undo()
            Case 8
                TextBox9.Undo()
            Case 9
                TextBox10.Undo()

            Case Else
                MsgBox("An unknown error has occurred", MsgBoxStyle.Exclamation)

        End Select

    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click

        Select Case TabControl1.SelectedIndex

            Case 0
                TextBox1.Cut()
            Case 1
                TextBox2.Cut()
            Case 2
                TextBox3.Cut()
            Case 3
                TextBox4.Cut()
            Case 4
                TextBox5.Cut()
            Case 5
                TextBox6.Cut()
            Case 6
                TextBox7.Cut()
            Case 7
                TextBox8.Cut()
            Case 8
                TextBox9.Cut()
            Case 9
                TextBox10.Cut()

            Case Else
                MsgBox("An unknown error has occurred", MsgBoxStyle.Exclamation)

        End Select

    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click

        Select Case TabControl1.SelectedIndex

            Case 0
                TextBox1.Copy()
            Case 1
                TextBox2.Copy()
            Case 2
                TextBox3.Copy()
            Case 3
                TextBox4.Copy()
            Case 4
                TextBox5.Copy()
            Case 5
                TextBox6.Copy()
            Case 6
                TextBox7.Copy()
            Case 7
                TextBox8.Copy()
            Case 8
                TextBox9.Copy()
            Case 9
                TextBox10.Copy()

            Case Else
                MsgBox("An unknown error has occurred", MsgBoxStyle.Exclamation)

        End Select

    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click

        Select Case TabControl1.SelectedIndex

            Case 0
                TextBox1.Paste()
            Case 1
                TextBox2.Paste()
            Case 2
                TextBox3.Paste()
            Case 3
                TextBox4.Paste()
            Case 4
                TextBox5.Paste()
            Case 5
                TextBox6.Paste()
            Case 6
                TextBox7.Paste()
            Case 7
                TextBox8.Paste()
            Case 8
                TextBox9.Paste()
            Case 9
                TextBox10.Paste()

            Case Else
                MsgBox("An unknown error has occurred", MsgBoxStyle.Exclamation)

        End Select

    End Sub

    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click

        Select Case TabControl1.SelectedIndex

            Case 0
                TextBox1.Text = ""
            Case 1
                TextBox2.Text = ""
            Case 2
                TextBox3.Text = ""
            Case 3
                TextBox4.Text = ""
            Case 4
                TextBox5.Text = ""
            Case 5
                TextBox6.Text = ""
            Case 6
                TextBox7.Text = ""
            Case 7
                TextBox8.Text = ""
            Case 8
                TextBox9.Text = ""
            Case 9
                TextBox10.Text = ""

            Case Else
                MsgBox("An unknown error has occurred", MsgBoxStyle.Exclamation)
        End Select

    End Sub

    Private Sub ToolStripButton14_Click(sender As Object, e As EventArgs) Handles ToolStripButton14.Click

        ' DateString gives the current system date as text in MM-dd-yyyy form. It is placed on its
        ' own line ahead of the existing text, so a box holding "notes" becomes the date, a line
        ' break, then "notes".
        Dim todaysDate As String = DateString

        Select Case TabControl1.SelectedIndex

            Case 0
                TextBox1.Text = todaysDate & vbNewLine & TextBox1.Text
            Case 1
                TextBox2.Text = todaysDate & vbNewLine & TextBox2.Text
            Case 2
                TextBox3.Text = todaysDate & vbNewLine & TextBox3.Text
            Case 3
                TextBox4.Text = todaysDate & vbNewLine & TextBox4.Text
            Case 4
                TextBox5.Text = todaysDate & vbNewLine & TextBox5.Text
            Case 5
                TextBox6.Text = todaysDate & vbNewLine & TextBox6.Text
            Case 6
                TextBox7.Text = todaysDate & vbNewLine & TextBox7.Text
            Case 7
                TextBox8.Text = todaysDate & vbNewLine & TextBox8.Text
            Case 8
                TextBox9.Text = todaysDate & vbNewLine & TextBox9.Text
            Case 9
                TextBox10.Text = todaysDate & vbNewLine & TextBox10.Text

            Case Else
                MsgBox("An unknown error has occurred", MsgBoxStyle.Exclamation)

        End Select

    End Sub

    Private Sub ToolStripButton15_Click(sender As Object, e As EventArgs) Handles ToolStripButton15.Click

        ' Selecting TabPage11 before the dialog raises SelectedIndexChanged when the tab changes,
        ' so the toolbar is updated even if the dialog is then cancelled.
        TabControl1.SelectedTab = TabPage11
        ' OpenFileDialog1 is shared by all three open commands, so each resets the properties it
        ' relies on. ToolStripButton11 sets only Multiselect, so it keeps whichever DefaultExt and
        ' Filter the last PDF or VSD open left behind.
        OpenFileDialog1.Multiselect = False
        OpenFileDialog1.DefaultExt = "pdf"
        OpenFileDialog1.Filter = "PDF files (*.pdf)|*.pdf|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' LoadFile hands the chosen path to the AxAcroPDF1 control, which displays it on
        ' TabPage11.
        AxAcroPDF1.LoadFile(OpenFileDialog1.FileName)

    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click

        ' Mirrors the PDF command: select the viewer tab, set up the shared dialog, then pass the
        ' chosen path to AxViewer1.Load.
        TabControl1.SelectedTab = TabPage12
        OpenFileDialog1.Multiselect = False
        OpenFileDialog1.DefaultExt = "vsd"
        OpenFileDialog1.Filter = "VSD files (*.vsd)|*.vsd|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        AxViewer1.Load(OpenFileDialog1.FileName)

    End Sub

    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click

        OpenFileDialog1.Multiselect = False
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The reader wraps the stream from the dialog's OpenFile and is read once with ReadToEnd
        ' into the active tab's box. It is closed after the Select, including when Case Else shows
        ' the error without reading.
        Dim selectedFile As New System.IO.StreamReader(OpenFileDialog1.OpenFile())

        Select Case TabControl1.SelectedIndex

            Case 0
                TextBox1.Text = selectedFile.ReadToEnd()
            Case 1
                TextBox2.Text = selectedFile.ReadToEnd()
            Case 2
                TextBox3.Text = selectedFile.ReadToEnd()
            Case 3
                TextBox4.Text = selectedFile.ReadToEnd()
            Case 4
                TextBox5.Text = selectedFile.ReadToEnd()
            Case 5
                TextBox6.Text = selectedFile.ReadToEnd()
            Case 6
                TextBox7.Text = selectedFile.ReadToEnd()
            Case 7
                TextBox8.Text = selectedFile.ReadToEnd()
            Case 8
                TextBox9.Text = selectedFile.ReadToEnd()
            Case 9
                TextBox10.Text = selectedFile.ReadToEnd()

            Case Else
                MsgBox("An unknown error has occurred", MsgBoxStyle.Exclamation)

        End Select

        selectedFile.Close()

    End Sub

    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click

        ' CreatePrompt asks before creating a file that does not exist, and OverwritePrompt asks
        ' before replacing one that does. WriteAllText is then called with append set to False, so
        ' the file holds exactly the tab's text.
        SaveFileDialog1.CreatePrompt = True
        SaveFileDialog1.OverwritePrompt = True
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        Select Case TabControl1.SelectedIndex

            Case 0
                ' The "File saved" message appears only after WriteAllText returns, so an
                ' exception from the write skips it.
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox1.Text, False)
                MsgBox("File saved", MsgBoxStyle.Information)
            Case 1
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox2.Text, False)
                MsgBox("File saved", MsgBoxStyle.Information)
            Case 2
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox3.Text, False)
                MsgBox("File saved", MsgBoxStyle.Information)
            Case 3
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox4.Text, False)
                MsgBox("File saved", MsgBoxStyle.Information)
            Case 4
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox5.Text, False)
                MsgBox("File saved", MsgBoxStyle.Information)
            Case 5
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox6.Text, False)
                MsgBox("File saved", MsgBoxStyle.Information)
            Case 6
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox7.Text, False)
                MsgBox("File saved", MsgBoxStyle.Information)
            Case 7
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox8.Text, False)
                MsgBox("File saved", MsgBoxStyle.Information)
            Case 8
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox9.Text, False)
                MsgBox("File saved", MsgBoxStyle.Information)
            Case 9
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox10.Text, False)
                MsgBox("File saved", MsgBoxStyle.Information)

            Case Else
                MsgBox("An unknown error has occurred", MsgBoxStyle.Exclamation)

        End Select

    End Sub

    Private Sub ToolStripButton13_Click(sender As Object, e As EventArgs) Handles ToolStripButton13.Click

        ' i is appended to the chosen path as a plain text suffix, whatever tab is active.
        ' Choosing notes.txt writes notes.txt1 for TextBox1 through notes.txt10 for TextBox10.
        Dim i As Integer = 1

        SaveFileDialog1.CreatePrompt = True
        SaveFileDialog1.OverwritePrompt = True
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' Each write overwrites its numbered file without asking, because the dialog's create and
        ' overwrite prompts only checked the unsuffixed name. The ten writes run in order, so an
        ' exception partway leaves the earlier numbered files written and the later ones not.
        My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName & i, TextBox1.Text, False)
        i = i + 1
        My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName & i, TextBox2.Text, False)
        i = i + 1
        My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName & i, TextBox3.Text, False)
        i = i + 1
        My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName & i, TextBox4.Text, False)
        i = i + 1
        My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName & i, TextBox5.Text, False)
        i = i + 1
        My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName & i, TextBox6.Text, False)
        i = i + 1
        My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName & i, TextBox7.Text, False)
        i = i + 1
        My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName & i, TextBox8.Text, False)
        i = i + 1
        My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName & i, TextBox9.Text, False)
        i = i + 1
        My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName & i, TextBox10.Text, False)
        i = i + 1
        MsgBox("All tab pages saved", MsgBoxStyle.Information)

    End Sub

End Class

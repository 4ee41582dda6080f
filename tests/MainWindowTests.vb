Imports System.IO
Imports System.Reflection

''' <summary>
''' One test a job of the main window, run as the program joins the forms: the splash screen shows
''' MainForm's default instance. Run with MONO_IOMAP=all and a HOME of the run's own.
''' </summary>
Public Class MainWindowTests
    ''' <summary>
    ''' All tests share this file through SaveName and the cancel test's read-back. It lies under My
    ''' Documents, so each run's own HOME keeps runs from seeing each other's file.
    ''' </summary>
    Private Shared ReadOnly SavedFile As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Message Creator", "MessageBox.txt")

    ''' <summary>Writes the saved file as the program would, or deletes it for Nothing.</summary>
    Private Shared Sub SaveName(name As String)
        ' The folder is made first so that Delete and WriteAllText work on a fresh HOME.
        ' File.Delete raises no error when the file is absent.
        Directory.CreateDirectory(Path.GetDirectoryName(SavedFile))
        File.Delete(SavedFile)
        ' The name is followed by two CR LF pairs. For "" the file holds only those line breaks,
        ' which the start test expects to give the same default as no file at all.
        If name IsNot Nothing Then File.WriteAllText(SavedFile, name & vbCrLf & vbCrLf)
    End Sub

    ''' <summary>Pumps messages until the condition holds, for ten seconds at most.</summary>
    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        ' The loop ends when the condition holds or the deadline passes, and it does not report
        ' which. Callers check the condition again themselves, as WithMainWindow does.
        Dim deadline = Date.Now.AddSeconds(10)
        Do Until condition() OrElse Date.Now > deadline
            ' DoEvents runs queued messages on this thread, so timers and form closing can proceed
            ' while the test waits. The short sleep keeps the loop from spinning.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Starts the program at its splash screen, hands the main window to the job, then closes every form.</summary>
    Private Shared Sub WithMainWindow(job As Action(Of MainForm))
        ' Starting from the splash screen runs the same path as a real start. The main window is
        ' only fetched once the splash has disposed itself.
        Dim splash As New SplashScreen()
        splash.Show()
        WaitFor(Function() splash.IsDisposed)
        ' This fails here, and not later, if ten seconds passed without the splash closing.
        Assert.True(splash.IsDisposed)
        Try
            ' Single throws unless exactly one MainForm is open.
            job(Application.OpenForms.OfType(Of MainForm)().Single())
        Finally
            ' ToList copies the list first because closing a form removes it from OpenForms during
            ' the loop. The Finally block means a failed assertion still closes every form before
            ' the next test.
            For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                form.Close()
            Next
        End Try
    End Sub

    ''' <summary>
    ''' Clicks the button and answers the message box that it shows from a timer started before the
    ''' click; gives back the box's caption, text, buttons and icon.
    ''' </summary>
    Private Shared Function ClickAnswering(button As Button, answer As String) As (Caption As String, Text As String, Buttons As String, Icon As String)
        ' This stays at its default if no modal form ever appeared.
        Dim shown As (String, String, String, String) = Nothing
        ' A Windows Forms timer ticks on the UI thread. PerformClick blocks while the message box
        ' runs its own message loop, so the ticks fire inside that loop.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                ' If the box is not up yet, the handler returns and the next tick, 100 ms later,
                ' tries again.
                If box Is Nothing Then Return
                ' The timer stops before the click so that a later tick cannot act on another
                ' modal form.
                timer.Stop()
                ' Private instance fields of the box's form are read by reflection. A missing
                ' field gives Nothing from GetField, and the GetValue call then throws.
                Dim field = Function(name As String) box.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                ' The buttons and icon come back as their enum names, for example "OKCancel" and
                ' "Question" in the preview test.
                shown = (box.Text, CStr(field("msgbox_text")), field("msgbox_buttons").ToString(), field("alert_type").ToString())
                ' Exactly one button must carry the answer's text. Clicking it closes the box,
                ' which lets PerformClick below return.
                box.Controls.OfType(Of Button)().Single(Function(b) b.Text = answer).PerformClick()
            End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        Return shown
    End Function

    <Fact>
    Public Sub StartShowsTheSplashThenTheMainWindowWithItsDefaults()
        ' Both no file and an empty file must lead to the same defaults.
        For Each saved In {Nothing, ""}
            SaveName(saved)
            WithMainWindow(
                Sub(main)
                    Assert.True(main.Visible)
                    Assert.Equal("Saved message :", main.txtSavedScript.Text)
                    Assert.Equal("&Information", main.txtTitle.Text)
                    Assert.Equal("Version: 1.0.0", main.lblVersion.Text)
                    Assert.True(main.rdb7Buttons.Checked)
                    Assert.True(main.rdbNothing.Checked)
                End Sub)
        Next
    End Sub

    ''' <summary>
    ''' Double quotes in the text and title show as single quotes in the box, and the name "a""b'c"
    ''' becomes "a_b_c". Answering Cancel shows "2".
    ''' </summary>
    <Fact>
    Public Sub PreviewShowsTheComposedStyleAndItsAnswer()
        WithMainWindow(
            Sub(main)
                main.txtText.Text = "Say ""hi"""
                main.txtTitle.Text = "A ""title"""
                main.txtSavedScript.Text = "a""b'c"
                main.rdb6Buttons.Checked = True
                main.rdbQuestion.Checked = True
                Dim box = ClickAnswering(main.btnShowMessage, "Cancel")
                Assert.Equal(("A 'title'", "Say 'hi'", "OKCancel", "Question"), box)
                Assert.Equal("2", main.lblCodeResultInfo.Text)
                Assert.Equal("a_b_c", main.txtSavedScript.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' In 66 = 2 + 64, MsgBox's AbortRetryIgnore meets Information, and the If tests use the answer
    ''' codes Abort = 3 and Retry = 4. The CR LF in the text becomes "ab" &amp; vbCrLf &amp; "cd".
    ''' </summary>
    <Fact>
    Public Sub CreateCodePutsTheCallAndItsAnswersOnTheClipboard()
        WithMainWindow(
            Sub(main)
                main.txtText.Text = "ab" & vbCrLf & "cd"
                main.txtTitle.Text = "Demo"
                main.txtSavedScript.Text = "answer"
                main.rdb5Buttons.Checked = True
                main.rdbInfo.Checked = True
                Dim box = ClickAnswering(main.btnOK, "OK")
                Assert.Equal("Code has been created. Clipboard updated.", box.Text)
                Assert.Equal(
                    "' Demo" & vbCrLf &
                    "answer = MsgBox(""ab"" & vbCrLf & ""cd"", 66, ""Demo"")" & vbCrLf &
                    "' Abort, Retry, Ignore" & vbCrLf &
                    "If answer = 3 Then" & vbCrLf & " MsgBox ""Abort""" & vbCrLf & vbCrLf &
                    "ElseIf answer = 4 Then" & vbCrLf & " MsgBox ""Retry""" & vbCrLf & vbCrLf &
                    "Else" & vbCrLf & " MsgBox ""Ignore""" & vbCrLf & vbCrLf &
                    "End If" & vbCrLf, Clipboard.GetText())
            End Sub)
    End Sub

    ''' <summary>
    ''' Here 21 = 5 (RetryCancel) + 16 (Critical). The If/Else layout follows the buttons only, with
    ''' Retry = 4 and Else for Cancel.
    ''' </summary>
    <Fact>
    Public Sub CreateCodeQuotesEachLineAndTakesTheTemplateFromTheButtonsAlone()
        WithMainWindow(
            Sub(main)
                main.txtTitle.Text = "T"
                main.txtSavedScript.Text = "x"
                main.rdb2Buttons.Checked = True
                main.rdbCritical.Checked = True
                main.txtText.Text = "one"
                ClickAnswering(main.btnOK, "OK")
                Assert.Equal(
                    "' T" & vbCrLf & "x = MsgBox(""one"", 21, ""T"")" & vbCrLf &
                    "' Retry, Cancel" & vbCrLf &
                    "If x = 4 Then" & vbCrLf & " MsgBox ""Retry""" & vbCrLf & vbCrLf &
                    "Else" & vbCrLf & " MsgBox ""Cancel""" & vbCrLf & vbCrLf &
                    "End If" & vbCrLf, Clipboard.GetText())
                ' Three lines give two vbCrLf joins. Only the MsgBox line is checked.
                main.txtText.Text = "a" & vbCrLf & "b" & vbCrLf & "c"
                ClickAnswering(main.btnOK, "OK")
                Assert.Contains("x = MsgBox(""a"" & vbCrLf & ""b"" & vbCrLf & ""c"", 21, ""T"")", Clipboard.GetText())
            End Sub)
    End Sub

    <Fact>
    Public Sub PasteScriptHidesTheMainWindowUntilTheSlipsOk()
        WithMainWindow(
            Sub(main)
                main.btnPasteScript.PerformClick()
                Assert.False(main.Visible)
                Dim slip = Application.OpenForms.OfType(Of AboutForm)().Single()
                Assert.True(slip.Visible)
                ' Find with False searches only the slip's direct children, so Button1 must sit
                ' directly on the form.
                CType(slip.Controls.Find("Button1", False).Single(), Button).PerformClick()
                Assert.True(main.Visible)
                Assert.True(slip.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResetRestoresTheSavedNameAndTheDefaults()
        SaveName("saved")
        WithMainWindow(
            Sub(main)
                main.txtSavedScript.Text = "changed"
                main.txtText.Text = "text"
                main.txtTitle.Text = "title"
                main.rdb3Buttons.Checked = True
                main.rdbWarnung.Checked = True
                main.btnReset.PerformClick()
                Assert.Equal("saved", main.txtSavedScript.Text)
                Assert.Equal("Enter your text...", main.txtText.Text)
                Assert.Equal("Enter your text...", main.txtTitle.Text)
                Assert.True(main.rdb7Buttons.Checked)
                Assert.True(main.rdbNothing.Checked)
                ' After the file is emptied, a second reset falls back to the default name.
                SaveName("")
                main.btnReset.PerformClick()
                Assert.Equal("Saved message :", main.txtSavedScript.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelClosesTheMainWindowAndSavesTheNameForTheNextStart()
        SaveName(Nothing)
        WithMainWindow(
            Sub(main)
                main.txtSavedScript.Text = "answer"
                main.btnCancel.PerformClick()
                Assert.True(main.IsDisposed)
                Assert.Equal("answer", File.ReadAllLines(SavedFile).First())
            End Sub)
        ' A second start stands in for the next launch and must read back the name that Cancel
        ' saved.
        WithMainWindow(Sub(main) Assert.Equal("answer", main.txtSavedScript.Text))
    End Sub

    <Fact>
    Public Sub CheckForUpdateHandsTheAddressToTheSystem()
        ' Mono 6.8 cannot shell-execute an address, so Process.Start raises Win32Exception here.
        WithMainWindow(Sub(main) Assert.Throws(Of ComponentModel.Win32Exception)(Sub() main.btnRefresh.PerformClick()))
    End Sub
End Class

' Builds a message box from the form's choices and either shows it or generates Visual Basic code
' for it, which is copied to the clipboard. The button and icon radio buttons are combined into
' one MsgBoxStyle sum, and the prompt and title text boxes supply the message. The variable name
' used in the generated code comes from txtSavedScript. Load and Reset read that name from the
' first line of a text file in the user's documents folder, and FormClosing writes it back. Load
' must run first, because it sets the file path and the line break that the other handlers use.
Imports PureComponents.EntrySet
Imports System.IO

Public Class MainForm
    ''' <summary>
    ''' Shared by the handlers below: each handler recomputes the style and result from the current
    ''' form state rather than keeping them between clicks.
    ''' </summary>
    Dim lngMsgBoxStyle As Integer, lngResult As Integer
    Dim strCodeTitle As String, strCodePrompt As String, strCodeAnswers As String
    Dim lngArrayIndex As Integer, lngLastArrayIndex As Integer, lngArraySeparated As Integer
    Dim strCodeSeparated(100) As String
    Dim strLine As String
    Dim lngButtonStyle As Integer
    ''' <summary>
    ''' Both paths are set in MainForm_Load; FormClosing and btnReset_Click rely on that having
    ''' happened.
    ''' </summary>
    Dim strFileToWriteLoad As String, strFolder As String
    Private Sub MainForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' The StreamWriter overwrites the file. Only its first line is read back, so the trailing
        ' empty line is not loaded.
        Dim objWriter As New System.IO.StreamWriter(strFileToWriteLoad)
        objWriter.WriteLine(txtSavedScript.Text)
        objWriter.WriteLine(String.Empty)
        objWriter.Close()
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Licensing.RunTimeLicenseKey = ""
        rdbNothing.Checked = True
        rdb7Buttons.Checked = True
        strLine = vbCrLf
        ' The folder is created when missing, so the StreamWriter in FormClosing can create the
        ' file inside it.
        strFolder = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Message Creator"
        strFileToWriteLoad = strFolder & "\MessageBox.txt"
        If System.IO.Directory.Exists(strFolder) = False Then
            System.IO.Directory.CreateDirectory(strFolder)
        End If
        If My.Computer.FileSystem.FileExists(strFileToWriteLoad) Then
            Dim myStreamReader As StreamReader
            myStreamReader = New StreamReader(strFileToWriteLoad)
            ' Only the first line is taken. An empty first line falls back to the default name.
            txtSavedScript.Text = myStreamReader.ReadLine
            If txtSavedScript.Text = String.Empty Then
                txtSavedScript.Text = "Saved message :"
            End If
            myStreamReader.Close()
        Else
            txtSavedScript.Text = "Saved message :"
        End If
        lblVersion.Text = "Version: " & Mid(Application.ProductVersion, 1, Application.ProductVersion.Length - 2)
        AppConfig.VersionString = lblVersion.Text
        txtTitle.Text = "&Information"
    End Sub
    Private Sub btnPasteScript_Click(sender As Object, e As EventArgs) Handles btnPasteScript.Click
        ' The main form is hidden, not closed, so its FormClosing save does not run at this point.
        My.Forms.AboutForm.Show()
        Me.Visible = False
    End Sub
    Private Sub btnShowMessage_Click(sender As Object, e As EventArgs) Handles btnShowMessage.Click
        ' MsgBoxStyle values add up: for example, YesNo (4) plus Question (32) gives 36. The
        ' rdbNothing branch adds nothing, which leaves the message box without an icon.
        lngMsgBoxStyle = 0
        If rdb7Buttons.Checked = True Then
            lngMsgBoxStyle = MsgBoxStyle.OkOnly
        ElseIf rdb6Buttons.Checked = True Then
            lngMsgBoxStyle = MsgBoxStyle.OkCancel
        ElseIf rdb5Buttons.Checked = True Then
            lngMsgBoxStyle = MsgBoxStyle.AbortRetryIgnore
        ElseIf rdb4Buttons.Checked = True Then
            lngMsgBoxStyle = MsgBoxStyle.YesNoCancel
        ElseIf rdb3Buttons.Checked = True Then
            lngMsgBoxStyle = MsgBoxStyle.YesNo
        ElseIf rdb2Buttons.Checked = True Then
            lngMsgBoxStyle = MsgBoxStyle.RetryCancel
        End If
        If rdbNothing.Checked = True Then
        ElseIf rdbCritical.Checked = True Then
            lngMsgBoxStyle = lngMsgBoxStyle + MsgBoxStyle.Critical
        ElseIf rdbQuestion.Checked = True Then
            lngMsgBoxStyle = lngMsgBoxStyle + MsgBoxStyle.Question
        ElseIf rdbWarnung.Checked = True Then
            lngMsgBoxStyle = lngMsgBoxStyle + MsgBoxStyle.Exclamation
        ElseIf rdbInfo.Checked = True Then
            lngMsgBoxStyle = lngMsgBoxStyle + MsgBoxStyle.Information
        End If
        ' Double quotes in the text and title become apostrophes, and in the saved name both kinds
        ' become underscores. This keeps btnOK_Click's generated code valid, since the text and
        ' title are placed inside double-quoted literals and the name is used as an identifier.
        txtText.Text = txtText.Text.Replace(ChrW(34), ChrW(39))
        txtTitle.Text = txtTitle.Text.Replace(ChrW(34), ChrW(39))
        txtSavedScript.Text = txtSavedScript.Text.Replace(ChrW(34), ChrW(95)).Replace(ChrW(39), ChrW(95))
        lngResult = MsgBox(txtText.Text, lngMsgBoxStyle, txtTitle.Text)
        ' Shows the raw MsgBox result code, for example 6 for Yes or 7 for No.
        lblCodeResultInfo.Text = lngResult.ToString
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        lngMsgBoxStyle = 0
        If rdb7Buttons.Checked = True Then
            lngMsgBoxStyle = MsgBoxStyle.OkOnly
        ElseIf rdb6Buttons.Checked = True Then
            lngMsgBoxStyle = MsgBoxStyle.OkCancel
        ElseIf rdb5Buttons.Checked = True Then
            lngMsgBoxStyle = MsgBoxStyle.AbortRetryIgnore
        ElseIf rdb4Buttons.Checked = True Then
            lngMsgBoxStyle = MsgBoxStyle.YesNoCancel
        ElseIf rdb3Buttons.Checked = True Then
            lngMsgBoxStyle = MsgBoxStyle.YesNo
        ElseIf rdb2Buttons.Checked = True Then
            lngMsgBoxStyle = MsgBoxStyle.RetryCancel
        End If
        ' lngButtonStyle keeps only the button value, taken before the icon is added, so the
        ' answer-handling template does not depend on the icon.
        lngButtonStyle = lngMsgBoxStyle
        If rdbNothing.Checked = True Then
        ElseIf rdbCritical.Checked = True Then
            lngMsgBoxStyle = lngMsgBoxStyle + MsgBoxStyle.Critical
        ElseIf rdbQuestion.Checked = True Then
            lngMsgBoxStyle = lngMsgBoxStyle + MsgBoxStyle.Question
        ElseIf rdbWarnung.Checked = True Then
            lngMsgBoxStyle = lngMsgBoxStyle + MsgBoxStyle.Exclamation
        ElseIf rdbInfo.Checked = True Then
            lngMsgBoxStyle = lngMsgBoxStyle + MsgBoxStyle.Information
        End If
        txtText.Text = txtText.Text.Replace(ChrW(34), ChrW(39))
        txtTitle.Text = txtTitle.Text.Replace(ChrW(34), ChrW(39))
        txtSavedScript.Text = txtSavedScript.Text.Replace(ChrW(34), ChrW(95)).Replace(ChrW(39), ChrW(95))
        ' All 101 slots are cleared before splitting, so each run starts from an empty array.
        lngArrayIndex = 0
        Do
            strCodeSeparated(lngArrayIndex) = String.Empty
            lngArrayIndex = lngArrayIndex + 1
        Loop Until lngArrayIndex > 100
        strCodeSeparated(0) = txtText.Text
        lngLastArrayIndex = 0
        ' Each pass splits the current segment at its first line break and moves on to the tail.
        ' It ends when a segment has none, leaving lngLastArrayIndex on the last segment. The
        ' array holds indices 0 to 100, so at most 100 line breaks fit.
        Do
            lngArrayIndex = InStr(strCodeSeparated(lngLastArrayIndex), vbCrLf, CompareMethod.Binary)
            If lngArrayIndex > 0 Then
                ' Subtracting lngArrayIndex + 1 skips the two-character vbCrLf. For "ab" & vbCrLf
                ' & "cd", InStr gives 3, so Right takes 6 - 4 = 2 characters ("cd"), and Left
                ' keeps 3 - 1 = 2 ("ab").
                strCodeSeparated(lngLastArrayIndex + 1) = Microsoft.VisualBasic.Right(strCodeSeparated(lngLastArrayIndex), Len(strCodeSeparated(lngLastArrayIndex)) - (lngArrayIndex + 1))
                strCodeSeparated(lngLastArrayIndex) = Microsoft.VisualBasic.Left(strCodeSeparated(lngLastArrayIndex), lngArrayIndex - 1)
                lngLastArrayIndex = lngLastArrayIndex + 1
            End If
        Loop Until lngArrayIndex = 0
        ' The segments are rebuilt as a VB string expression joined by vbCrLf. For the segments
        ' "ab" and "cd", this gives "ab" & vbCrLf & "cd" with each segment quoted. With no line
        ' break, the text is simply quoted.
        strCodePrompt = String.Empty
        If lngLastArrayIndex = 0 Then
            strCodePrompt = """" + strCodeSeparated(0) + """"
        Else
            For lngArraySeparated = 0 To lngLastArrayIndex
                If lngArraySeparated = lngLastArrayIndex Then
                    strCodePrompt = strCodePrompt + """" + strCodeSeparated(lngArraySeparated) + """"
                ElseIf lngArraySeparated = 0 Then
                    strCodePrompt = """" + strCodeSeparated(lngArraySeparated) + """ & vbCrLf & "
                Else
                    strCodePrompt = strCodePrompt + """" + strCodeSeparated(lngArraySeparated) + """ & vbCrLf & "
                End If
            Next
        End If
        strCodeTitle = "' " & txtTitle.Text & strLine
        ' The generated call uses the full style, icon included, as a number, and assigns the
        ' result to the saved name.
        strCodeTitle = strCodeTitle & txtSavedScript.Text & " = MsgBox(" & strCodePrompt & ", " & lngMsgBoxStyle.ToString & ", """ & txtTitle.Text & """)"
        ' Each template compares the saved name against MsgBox result codes: OK 1, Abort 3, Retry
        ' 4, Yes 6, No 7. The last button of each set is handled by the Else branch.
        If lngButtonStyle = MsgBoxStyle.OkOnly Then
            strCodeAnswers = "' OK" & strLine & "If " & txtSavedScript.Text & " = 1 Then" & strLine & " MsgBox ""OK""" & strLine & strLine & "End If" & strLine
        ElseIf lngButtonStyle = MsgBoxStyle.OkCancel Then
            strCodeAnswers = "' OK, Cancel" & vbCrLf & "If " & txtSavedScript.Text & " = 1 Then" & strLine & " MsgBox ""OK""" & strLine & strLine & "Else" & strLine & " MsgBox ""Cancel""" & strLine & strLine & "End If" & strLine
        ElseIf lngButtonStyle = MsgBoxStyle.AbortRetryIgnore Then
            strCodeAnswers = "' Abort, Retry, Ignore" & strLine & "If " & txtSavedScript.Text & " = 3 Then" & strLine & " MsgBox ""Abort""" & strLine & strLine & "ElseIf " & txtSavedScript.Text & " = 4 Then" & strLine & " MsgBox ""Retry""" & strLine & strLine & "Else" & strLine & " MsgBox ""Ignore""" & strLine & strLine & "End If" & strLine
        ElseIf lngButtonStyle = MsgBoxStyle.YesNoCancel Then
            strCodeAnswers = "' Yes, No, Cancel" & strLine & "If " & txtSavedScript.Text & " = 6 Then" & strLine & " MsgBox ""Yes""" & strLine & strLine & "ElseIf " & txtSavedScript.Text & " = 7 Then" & strLine & " MsgBox ""No""" & strLine & strLine & "Else" & strLine & " MsgBox ""Cancel""" & strLine & strLine & "End If" & strLine
        ElseIf lngButtonStyle = MsgBoxStyle.YesNo Then
            strCodeAnswers = "' Yes, No" & strLine & "If " & txtSavedScript.Text & " = 6 Then" & strLine & " MsgBox ""Yes""" & strLine & strLine & "Else" & strLine & " MsgBox ""No""" & strLine & strLine & "End If" & strLine
        ElseIf lngButtonStyle = MsgBoxStyle.RetryCancel Then
            strCodeAnswers = "' Retry, Cancel" & strLine & "If " & txtSavedScript.Text & " = 4 Then" & strLine & " MsgBox ""Retry""" & strLine & strLine & "Else" & strLine & " MsgBox ""Cancel""" & strLine & strLine & "End If" & strLine
        End If
        ' The clipboard is replaced with the comment, the call line and the answer template,
        ' separated by a blank line.
        Clipboard.Clear()
        Clipboard.SetText(strCodeTitle & strLine & strCodeAnswers)
        MsgBox("Code has been created. Clipboard updated.", MsgBoxStyle.Information, "&Information")
    End Sub
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        ' Reloads the saved name the same way MainForm_Load does, then restores the default text
        ' and radio choices.
        If My.Computer.FileSystem.FileExists(strFileToWriteLoad) Then
            Dim myStreamReader As StreamReader
            myStreamReader = New StreamReader(strFileToWriteLoad)
            txtSavedScript.Text = myStreamReader.ReadLine
            If txtSavedScript.Text = String.Empty Then
                txtSavedScript.Text = "Saved message :"
            End If
            myStreamReader.Close()
        Else
            txtSavedScript.Text = "Saved message :"
        End If
        txtText.Text = "Enter your text..."
        txtTitle.Text = "Enter your text..."
        rdb7Buttons.Checked = True
        rdbNothing.Checked = True
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Process.Start opens the address with the system's default handler, normally the web
        ' browser.
        Process.Start("https://downloads.example/messagebox-creator")
    End Sub
End Class

' The program's forms share the current folder (MONO_IOMAP=all maps C:\darts to ./C:/darts)
' and Visual Basic's file numbers, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's forms in a fresh data folder, reads and sets their private fields, and
''' answers the modal dialogs that the tested jobs open.
''' </summary>
Public Module Harness
    ''' <summary>
    ''' Makes a new working folder that holds C:/darts with the shipped data files, and the c:
    ''' link, and moves into it. Returns the path of C:/darts.
    ''' </summary>
    Function NewDataFolder() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "tournament-" & Guid.NewGuid().ToString("N"))
        Dim darts = Path.Combine(dir, "C:", "darts")
        Directory.CreateDirectory(darts)
        For Each f In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "darts"))
            File.Copy(f, Path.Combine(darts, Path.GetFileName(f)))
        Next
        Diagnostics.Process.Start("ln", "-s C: " & Path.Combine(dir, "c:")).WaitForExit()
        Environment.CurrentDirectory = dir
        ' Mono's file dialog falls back to the Desktop folder when the last folder it used is gone,
        ' and stops on a MessageBox of its own when that folder is missing too.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Answers.Clear()
        AnsweredForms.Clear()
        Return darts
    End Function

    ''' <summary>Starts Form1 as Sub Main does, in a fresh data folder: Form1_Load runs.</summary>
    Function StartForm1() As Form1
        NewDataFolder()
        Dim main As New Form1()
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Reads a field of the object, private ones and those of its base classes included.</summary>
    Function GetField(obj As Object, name As String) As Object
        Dim type = obj.GetType()
        Dim field As FieldInfo = Nothing
        Do While field Is Nothing
            field = type.GetField(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            type = type.BaseType
        Loop
        Return field.GetValue(obj)
    End Function

    ''' <summary>Calls a method of the form, private ones and event handlers included.</summary>
    Function CallMethod(obj As Object, name As String, ParamArray args() As Object) As Object
        Return obj.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(obj, args)
    End Function

    Private ReadOnly Answers As New Queue(Of Tuple(Of String, Action(Of Form)))
    Private ReadOnly AnsweredForms As New List(Of Form)

    ''' <summary>
    ''' When a form whose type name is formType opens (a modal dialog, a MessageBox, "Form" for an
    ''' InputBox), runs answer on it from the dialog's own message loop. Answers are given in the
    ''' order they were asked for, each to a form not answered since it was last shown.
    ''' </summary>
    Sub WhenShown(formType As String, answer As Action(Of Form))
        Dim entry = Tuple.Create(formType, answer)
        Answers.Enqueue(entry)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                If Answers.Count = 0 OrElse Answers.Peek() IsNot entry Then Return
                For Each f As Form In Application.OpenForms
                    If f.GetType().Name = formType AndAlso f.Visible AndAlso Not AnsweredForms.Contains(f) Then
                        timer.Stop()
                        timer.Dispose()
                        AnsweredForms.Add(f)
                        AddHandler f.VisibleChanged, Sub() If Not f.Visible Then AnsweredForms.Remove(f)
                        Answers.Dequeue()
                        answer(f)
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    ''' <summary>Answers the next MessageBox with answer, adding its caption to captions where given.</summary>
    Sub WhenAsked(answer As DialogResult, Optional captions As List(Of String) = Nothing)
        WhenShown("MessageBoxForm",
            Sub(f)
                If captions IsNot Nothing Then captions.Add(f.Text)
                f.DialogResult = answer
            End Sub)
    End Sub

    ''' <summary>Answers the next InputBox with text, as if typed and OK pressed.</summary>
    Sub WhenAskedForText(text As String)
        WhenShown("Form",
            Sub(f)
                f.Controls.OfType(Of TextBox)().First().Text = text
                DirectCast(f.AcceptButton, Button).PerformClick()
            End Sub)
    End Sub

    ''' <summary>Answers the next open or save file dialog of Mono's own kind with a file's full path.</summary>
    Sub WhenAskedForFile(dialog As FileDialog, fileName As String)
        WhenShown("DialogForm",
            Sub(f)
                DirectCast(GetField(dialog, "fileNameComboBox"), ComboBox).Text = fileName
                DirectCast(GetField(dialog, "openSaveButton"), Button).PerformClick()
            End Sub)
    End Sub

    ''' <summary>
    ''' Answers the next CheckMatchDetails as the user does: the board, the games each side won,
    ''' then EXIT.
    ''' </summary>
    Sub WhenMatchDetailsShown(board As String, topWins As String, bottomWins As String)
        WhenShown("CheckMatchDetails",
            Sub(f)
                Dim details = DirectCast(f, CheckMatchDetails)
                details.TextBoxBoard.Text = board
                details.TextBoxWins1.Text = topWins
                details.TextBoxWins2.Text = bottomWins
                details.ButtonExit.PerformClick()
            End Sub)
    End Sub

    ''' <summary>Answers the next print dialog with Cancel.</summary>
    Sub WhenAskedToPrintCancel()
        WhenShown("DialogForm", Sub(dialog) DirectCast(dialog.CancelButton, Button).PerformClick())
    End Sub

    ''' <summary>Calls a Form1 print handler, answers its print dialog with Cancel, returns the page.</summary>
    Function PrintCancelled(main As Form1, handler As String) As String()
        WhenAskedToPrintCancel()
        CallMethod(main, handler, Nothing, EventArgs.Empty)
        Return File.ReadAllLines(Path.Combine("C:", "darts", "PrintPlayers.tmt"))
    End Function
End Module

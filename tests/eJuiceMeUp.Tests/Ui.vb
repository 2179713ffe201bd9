Imports eJuice_Me_Up.My

''' <summary>
''' Starts the main window as the program does and answers the modal windows that its handlers
''' open. Run as a program, it is the child process for the paths that end in End.
''' </summary>
Public Module Ui

    Public ReadOnly AppDir As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>
    ''' A new folder that holds the files the build output folder holds beside the program.
    ''' </summary>
    Public Function NewWorkDir() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        For Each name In {"Default.dft", "eJuice_Mixes.txt", "Flavor_Percentage.txt"}
            File.Copy(Path.Combine(AppDir, name), Path.Combine(dir, name))
        Next
        Return dir
    End Function

    ''' <summary>
    ''' A fresh Form1 default instance, shown, with a new work folder as the working directory.
    ''' </summary>
    Friend Function StartMain() As eJuice_Me_Up.Form1
        Environment.CurrentDirectory = NewWorkDir()
        Return Restart()
    End Function

    ''' <summary>
    ''' A fresh Form1 default instance, shown, in the current working directory.
    ''' </summary>
    Friend Function Restart() As eJuice_Me_Up.Form1
        MyProject.Forms.Form1 = Nothing
        MyProject.Forms.Form1.Show()
        Return MyProject.Forms.Form1
    End Function

    ''' <summary>
    ''' Runs the action on the next modal window that opens, from a timer tick, while the caller is held
    ''' in the modal call that opened it. Gives up after ten seconds.
    ''' </summary>
    Public Sub WhenOpened(ByVal action As Action(Of Form))
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim seen As Form = Nothing
        Dim ticks As Integer = 0
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick,
            Sub()
                ticks += 1
                Dim f As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso Not before.Contains(x))
                ' The window is handed on at the tick after it first shows, once it has loaded.
                If (f Is Nothing OrElse f IsNot seen) AndAlso ticks < 100 Then
                    seen = f
                    Return
                End If
                t.Stop()
                If f IsNot Nothing Then action(f)
            End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' Clicks the button of the window whose text, without its access key, is the given text.
    ''' </summary>
    Public Sub Press(ByVal f As Control, ByVal text As String)
        Find(Of Button)(f, Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Sub

    ''' <summary>
    ''' Accepts a file dialog with the given file name.
    ''' </summary>
    Public Sub ChooseFile(ByVal f As Form, ByVal name As String)
        Dim box As ComboBox = Find(Of ComboBox)(f, Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox))
        If box IsNot Nothing Then box.Text = name
        f.AcceptButton.PerformClick()
    End Sub

    Public Function Find(Of T As Control)(ByVal parent As Control, ByVal match As Func(Of T, Boolean)) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso match(CType(c, T)) Then Return CType(c, T)
            Dim inner As T = Find(c, match)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Child process: starts the main window in the current directory, then the Exit button
    ''' (args(0) "Exit"), the Exit menu item ("Menu") or closing the window ("Close"), and answers
    ''' the windows that open in turn with the rest of args: a button's text, or a file's full path.
    ''' Exits with 3 if the program is still running afterwards.
    ''' </summary>
    Public Function Main(ByVal args As String()) As Integer
        Dim f = Restart()
        Answer(args, 1)
        If args(0) = "Exit" Then f.Button2.PerformClick()
        If args(0) = "Menu" Then f.ExitToolStripMenuItem.PerformClick()
        If args(0) = "Close" Then f.Close()
        Console.Write(f.Visible)
        Environment.Exit(3)
        Return 3
    End Function

    Private Sub Answer(ByVal answers As String(), ByVal i As Integer)
        If i >= answers.Length Then Return
        WhenOpened(Sub(w)
                       Answer(answers, i + 1)
                       If answers(i).StartsWith("/") Then ChooseFile(w, answers(i)) Else Press(w, answers(i))
                   End Sub)
    End Sub

End Module

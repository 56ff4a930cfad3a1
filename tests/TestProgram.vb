Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs test bodies on one thread, the thread that started the program's main window, as the
''' program's own code expects (its default form instances belong to that thread). Message boxes
''' that the code shows are answered and their text recorded in Messages.
''' </summary>
Public Module TestProgram
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uiThread As Thread
    Private stopping As Boolean
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The messages shown while the main window started.</summary>
    Public StartupMessages As String()
    ''' <summary>The button a message box is answered with (its text), else its first button.</summary>
    Public Answer As String = "OK"
    ''' <summary>The file an open or save dialog is answered with.</summary>
    Public FileToPick As String = ""

    Public ReadOnly Property MainForm As frmMain
        Get
            Return CalEEMod.My.MyProject.Forms.frmMain
        End Get
    End Property

    ''' <summary>
    ''' A new file path in a folder of the test run's own (file dialogs open there, away from
    ''' whatever else lies in the system's temporary folder).
    ''' </summary>
    Public Function NewFile(name As String, extension As String) As String
        Dim folder As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "files")
        IO.Directory.CreateDirectory(folder)
        Return IO.Path.Combine(folder, name & Guid.NewGuid().ToString("N") & extension)
    End Function

    Public Sub Run(body As Action)
        SyncLock work
            If uiThread Is Nothing Then
                uiThread = New Thread(AddressOf Loop_) With {.IsBackground = True}
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.Start()
                ' The thread ends before the runner exits: aborted there, amid a query of the
                ' program's own Paint handler, it could leave the process hanging.
                AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf StopLoop
                Post(Sub() StartProgram())
            End If
        End SyncLock
        Post(body)
    End Sub

    Private Sub Post(body As Action)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        done.WaitOne()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Sub Loop_()
        ' Between test bodies the thread keeps handling window messages, as the program's own
        ' message loop would (its timers' threads Invoke onto it).
        Dim a As Action = Nothing
        Do
            If work.TryTake(a, 50) Then a() Else Application.DoEvents()
        Loop Until stopping
    End Sub

    Private Sub StopLoop(sender As Object, e As EventArgs)
        stopping = True
        uiThread.Join(10000)
    End Sub

    Private Sub StartProgram()
        Dim dismisser As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler dismisser.Tick, AddressOf AnswerMessageBoxes
        dismisser.Start()
        Messages.Clear()
        MainForm.Show()
        Application.DoEvents()
        StartupMessages = Messages.ToArray()
    End Sub

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        For Each dialog As FileDialog In {CType(MainForm.OpenFileDialog, FileDialog), MainForm.SaveFileDialog}
            Dim button As Button = GetType(FileDialog).GetField("openSaveButton", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog)
            If button IsNot Nothing AndAlso button.FindForm() IsNot Nothing AndAlso button.FindForm().Visible Then
                Dim name As ComboBox = GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog)
                name.Text = FileToPick
                button.PerformClick()
            End If
        Next
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name <> "MessageBoxForm" Then Continue For
            Dim text As String = ""
            For Each fi As FieldInfo In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                If fi.FieldType Is GetType(String) Then text &= CStr(fi.GetValue(f)) & " "
            Next
            Messages.Add(text)
            Dim buttons = f.Controls.OfType(Of Button)().ToList()
            Dim b = buttons.FirstOrDefault(Function(x) x.Text.Replace("&", "") = Answer)
            If b Is Nothing Then b = buttons.FirstOrDefault()
            If b IsNot Nothing Then b.PerformClick() Else f.Close()
        Next
    End Sub
End Module

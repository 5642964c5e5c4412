' The tests drive the program in one process, as one user session: Form1 is created and loaded
' once (My.Forms.Form1, the default instance the modules use), and every test works on it.
' The test run gets its own HOME (tests/run.sh), so "My Dive Documents" and the user settings
' are this run's own. Form1_Load copies the templates from Application.StartupPath, which in a
' test host is the host's folder, so StartForm puts the copies where Form1_Load looks for them
' first; StartTests runs the real exe to check that copy itself.
Imports System.Threading
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestHost
    Private _form As Form1
    Private _watcher As System.Threading.Timer
    Private _modal As Func(Of Form, Boolean)
    Private ReadOnly _answered As New HashSet(Of Form)

    ''' <summary>Texts of the message boxes that appeared; each is answered with MessageBoxAnswer.</summary>
    Public ReadOnly Property MessageBoxTexts As New List(Of String)
    Public Property MessageBoxAnswer As DialogResult = DialogResult.OK

    Public ReadOnly Property DocumentsDir As String
        Get
            Return Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "My Dive Documents")
        End Get
    End Property

    ''' <summary>The folder of the program's build output, where the template databases are.</summary>
    Public ReadOnly Property ProgramDir As String
        Get
            Return Path.GetDirectoryName(GetType(Form1).Assembly.Location)
        End Get
    End Property

    Public Function StartForm() As Form1
        If _form IsNot Nothing AndAlso Not _form.IsDisposed Then Return _form
        StartWatcher()
        If Directory.Exists(DocumentsDir) Then Directory.Delete(DocumentsDir, True)
        Directory.CreateDirectory(DocumentsDir)
        For Each pair In {"NewDatabase|NewDatabase.Log", "DiveTraining|DiveTraining.tim", "DiveKit|DiveKit.tim",
                          "DiveBuddies|DiveBuddies.tim", "DiveClubs|DiveClubs.tim", "DiveSites|DiveSites.tim"}
            Dim p = pair.Split("|"c)
            File.Copy(Path.Combine(ProgramDir, p(0)), Path.Combine(DocumentsDir, p(1)), True)
        Next
        ObvaBex.My.MySettings.Default.Reset()
        ObvaBex.My.MySettings.Default.aDataFilePath = Path.Combine(DocumentsDir, "NewDatabase.Log")
        _form = ObvaBex.My.MyProject.Forms.Form1
        _form.Show()
        Application.DoEvents()
        Return _form
    End Function

    ''' <summary>Closes the program as a user would and leaves nothing of it behind, so that the
    ''' next StartForm is a fresh start: the forms' default instances are dropped and the modules'
    ''' fields are cleared and made anew by running their initializers again.</summary>
    Public Sub CloseForm(f As Form1)
        f.Close()
        Dim forms = ObvaBex.My.MyProject.Forms
        For Each p In forms.GetType().GetProperties().Where(Function(x) GetType(Form).IsAssignableFrom(x.PropertyType) AndAlso x.CanWrite)
            p.SetValue(forms, Nothing)
        Next
        For Each t In GetType(Form1).Assembly.GetTypes().Where(Function(x) x.IsDefined(GetType(Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute), False))
            For Each field In t.GetFields(Reflection.BindingFlags.Static Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).Where(Function(x) Not x.IsLiteral AndAlso Not x.IsInitOnly)
                field.SetValue(Nothing, If(field.FieldType.IsValueType, Activator.CreateInstance(field.FieldType), Nothing))
            Next
            t.TypeInitializer?.Invoke(Nothing, Nothing)
        Next
        _form = Nothing
    End Sub

    ''' <summary>The user goes into the control: Form1's handlers act only on the focused control
    ''' (Mono gives focus once the form is activated).</summary>
    Public Sub UserFocus(c As Control)
        c.FindForm().Activate()
        c.Focus()
        Assert.True(c.Focused, c.Name)
    End Sub

    Public Sub UserClick(b As ButtonBase)
        UserFocus(b)
        CObj(b).PerformClick()
    End Sub

    ''' <summary>The user types or picks a value: the control has the focus when it changes.</summary>
    Public Sub UserSets(c As Control, [property] As String, value As Object)
        c.FindForm().Activate()
        c.Focus()
        CallByName(c, [property], CallType.Let, value)
    End Sub

    ''' <summary>A user reaches a button by opening its panel; the handlers act only on a focused button.</summary>
    Public Sub ClickFocused(button As Button)
        Dim c As Control = button
        While c IsNot Nothing
            c.Visible = True
            c = c.Parent
        End While
        button.Focus()
        Application.DoEvents()
        Assert.True(button.Focused)
        button.PerformClick()
    End Sub

    ''' <summary>Calls handler for each modal form other than a message box; the handler sets the
    ''' form's fields and closes it (DialogResult), returning True when it did.</summary>
    Public Sub OnModal(handler As Func(Of Form, Boolean))
        StartWatcher()
        _modal = handler
    End Sub

    ' A thread of its own looks for modal forms, so a test blocked in ShowDialog or MessageBox.Show
    ' is answered on the form's own thread.
    Private Sub StartWatcher()
        If _watcher IsNot Nothing Then Return
        _watcher = New System.Threading.Timer(AddressOf Watch, Nothing, 200, 200)
    End Sub

    Private Sub Watch(state As Object)
        Dim forms As Form()
        Try
            forms = Application.OpenForms.Cast(Of Form)().ToArray()
        Catch
            Return
        End Try
        For Each f In forms
            If f Is Nothing OrElse f.IsDisposed OrElse Not f.Modal OrElse Not f.Visible OrElse _answered.Contains(f) Then Continue For
            Dim form = f
            _answered.Add(form)
            form.BeginInvoke(New MethodInvoker(
                Sub()
                    If form.GetType().Name = "MessageBoxForm" Then
                        Dim field = form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        SyncLock MessageBoxTexts
                            MessageBoxTexts.Add(form.Text & ": " & CStr(field?.GetValue(form)))
                            Console.Error.WriteLine("message box: " & MessageBoxTexts.Last())
                        End SyncLock
                        form.DialogResult = MessageBoxAnswer
                    ElseIf _modal Is Nothing OrElse Not _modal(form) Then
                        form.DialogResult = DialogResult.Cancel
                    End If
                End Sub))
        Next
    End Sub
End Module

Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the main form as the program does, in a fresh working folder, and answers the dialogs it
''' opens: message boxes are recorded and closed, other dialogs go to OnDialog.
''' </summary>
Module Ui
    Public ReadOnly Messages As New List(Of String)
    Public OnDialog As Func(Of Form, Boolean)
    Private WithEvents Watcher As New Timer With {.Interval = 20}

    Function Open(Optional ByVal profile As String = Nothing) As NorvaVio.start
        Prepare(profile)
        Return Start()
    End Function

    ''' <summary>Makes a working folder as the program ships it, with the model's profile as Initial.xml.</summary>
    Sub Prepare(Optional ByVal profile As String = Nothing)
        Dim folder As String = Path.Combine(Path.GetTempPath(), "norvavio-" & Guid.NewGuid().ToString("N"))
        Dim program As String = AppDomain.CurrentDomain.BaseDirectory
        Directory.CreateDirectory(folder)
        For Each model As String In Directory.GetDirectories(Path.Combine(program, "XML File"))
            Dim target As String = Path.Combine(folder, "XML File", Path.GetFileName(model))
            Directory.CreateDirectory(target)
            File.Copy(Path.Combine(model, "Initial.xml"), Path.Combine(target, "Initial.xml"))
        Next
        File.Copy(Path.Combine(program, "Version.ini"), Path.Combine(folder, "Version.ini"))
        If profile IsNot Nothing Then File.Copy(Path.Combine(folder, "XML File", profile, "Initial.xml"), Path.Combine(folder, "Initial.xml"))
        Environment.CurrentDirectory = folder
    End Sub

    Function Start() As NorvaVio.start
        Messages.Clear()
        OnDialog = Nothing
        ' As on Windows under a debugger: a control touched from another thread throws.
        Control.CheckForIllegalCrossThreadCalls = True
        Watcher.Start()
        Dim form As New NorvaVio.start()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>The form's control of that name, also while it stands on a removed tab.</summary>
    Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Dim field = parent.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        Return DirectCast(field.GetValue(parent), T)
    End Function

    Function Text(ByVal parent As Control, ByVal name As String) As String
        Return Find(Of Control)(parent, name).Text
    End Function

    Function Tabs(ByVal form As Form) As String()
        Return Find(Of TabControl)(form, "Page").TabPages.Cast(Of TabPage)().Select(Function(page) page.Name).ToArray()
    End Function

    ''' <summary>Brings the control's tab pages to the front, as a user does, and clicks it.</summary>
    Sub Click(ByVal form As Form, ByVal name As String)
        Reach(Of Button)(form, name).PerformClick()
    End Sub

    ''' <summary>The control of that name as a user reaches it: standing on the form, its tab pages in front.</summary>
    Function Reach(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Dim control = Find(Of T)(form, name)
        Assert.Same(form, control.FindForm())
        Show(control)
        Return control
    End Function

    Sub Show(ByVal control As Control)
        Dim page = control.Parent
        While page IsNot Nothing
            If TypeOf page Is TabPage Then DirectCast(page.Parent, TabControl).SelectedTab = DirectCast(page, TabPage)
            page = page.Parent
        End While
        Application.DoEvents()
    End Sub

    ''' <summary>A dialog handler that answers a file dialog with the path given, after a second's look.</summary>
    Function ChooseFile(ByVal path As String) As Func(Of Form, Boolean)
        Return Function(dialog)
                   Threading.Thread.Sleep(1000)
                   Dim controls = dialog.Controls.Cast(Of Control)().ToList()
                   Dim label = controls.First(Function(c) c.Text = "File name:")
                   Dim box = controls.Where(Function(c) c.GetType() Is GetType(ComboBox)).OrderBy(Function(c) Math.Abs(c.Top - label.Top)).First()
                   box.Text = path
                   DirectCast(controls.First(Function(c) TypeOf c Is Button AndAlso (c.Text = "Save" OrElse c.Text = "Open")), Button).PerformClick()
                   Return True
               End Function
    End Function

    ''' <summary>Pumps the form's messages until the condition holds or 10 seconds pass.</summary>
    Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        While Not condition()
            If Date.Now > deadline Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return True
    End Function

    Private Sub Watcher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Watcher.Tick
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If dialog.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)))
                dialog.Close()
            ElseIf Not TypeOf dialog Is NorvaVio.start AndAlso OnDialog IsNot Nothing AndAlso dialog.Visible Then
                If OnDialog(dialog) Then OnDialog = Nothing
            End If
        Next
    End Sub
End Module

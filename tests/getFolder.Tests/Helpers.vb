Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared test helpers: the program's own forms, scratch folders, and a timer that answers the
''' modal dialogs a job opens.
''' </summary>
Module Helpers

    Function Forms() As Global.getFolder.My.MyProject.MyForms
        Return Global.getFolder.My.MyProject.Forms
    End Function

    ''' <summary>The main window as the program creates it, shown so that its Load has run.</summary>
    Function MainWindow() As Global.getFolder.Form1
        Dim form = Forms().Form1
        If Not form.Visible Then form.Show()
        Return form
    End Function

    ''' <summary>A new empty folder under the temp folder, holding the given files (name, text).</summary>
    Function NewFolder(ParamArray files() As String) As String
        Dim folder = Path.Combine(Path.GetTempPath(), "getFolderTest_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For i = 0 To files.Length - 1 Step 2
            File.WriteAllText(Path.Combine(folder, files(i)), files(i + 1))
        Next
        Return folder
    End Function

    ''' <summary>Lists a folder in the main window as Folder -> Select folder does.</summary>
    Function ListFolder(folder As String) As Global.getFolder.Form1
        Dim form = MainWindow()
        form.percorsoFolder = folder
        form.ottieniStruttura()
        Return form
    End Function

    ''' <summary>The names of the files and folders in a folder, sorted.</summary>
    Function Names(folder As String) As IEnumerable(Of String)
        Return Directory.GetFileSystemEntries(folder).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(n) n)
    End Function

    Function RowNamed(form As Global.getFolder.Form1, name As String) As DataGridViewRow
        Return form.lbFolder.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(2).Value) = name)
    End Function

    Function Settings() As Global.getFolder.My.MySettings
        Return Global.getFolder.My.MySettings.Default
    End Function

    ''' <summary>Calls a form's private event handler, as a click that has no public trigger does.</summary>
    Sub Raise(target As Form, handler As String, ParamArray args() As Object)
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    ''' <summary>Draws a width x height image and saves it in the given format.</summary>
    Sub DrawImage(file As String, width As Integer, height As Integer, format As Imaging.ImageFormat)
        Using image As New Bitmap(width, height), g = Graphics.FromImage(image)
            g.Clear(Color.CornflowerBlue)
            image.Save(file, format)
        End Using
    End Sub

    ''' <summary>
    ''' Runs a job while a timer answers its dialogs: a message box is closed with its first button
    ''' (OK or Yes) and its text kept; a folder or file dialog answers OK with the given path, and
    ''' an input box with it as its text.
    ''' Returns the texts of the message boxes.
    ''' </summary>
    Function Answering(job As Action, Optional chosenPath As String = Nothing) As List(Of String)
        Dim messages As New List(Of String)
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If f.GetType().Name = "MessageBoxForm" Then
                        messages.Add(CStr(f.GetType().GetField("msgbox_text", flags).GetValue(f)))
                        CType(f.GetType().GetField("buttons", flags).GetValue(f), Button())(0).PerformClick()
                    ElseIf f.GetType().Name = "DialogForm" Then
                        Dim owner = f.GetType().GetField("owner", flags).GetValue(f)
                        If TypeOf owner Is FileDialog Then
                            CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(owner), ComboBox).Text = chosenPath
                            CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(owner), Button).PerformClick()
                        Else
                            CType(owner, FolderBrowserDialog).SelectedPath = chosenPath
                            f.DialogResult = DialogResult.OK
                        End If
                    ElseIf f.GetType() Is GetType(Form) AndAlso f.AcceptButton IsNot Nothing Then
                        f.Controls.OfType(Of TextBox)().Single().Text = chosenPath
                        f.AcceptButton.PerformClick()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            job()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return messages
    End Function

End Module

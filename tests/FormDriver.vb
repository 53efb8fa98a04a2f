Imports System.Reflection
Imports App.Backup

''' <summary>
''' Shows a MainForm made as the program makes it and answers, from a timer, the modal dialogs it
''' opens: message boxes (their texts go into Messages), the file dialog and the folder dialog.
''' </summary>
Friend Class FormDriver
    Implements IDisposable

    Public ReadOnly Form As New MainForm()
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Message boxes are answered with this.</summary>
    Public Answer As DialogResult = DialogResult.Yes
    ''' <summary>The file dialog opens these names, from OpenFromFolder; Nothing cancels it.</summary>
    Public FilesToOpen As String()
    ''' <summary>The folder dialog picks this folder; Nothing cancels it.</summary>
    Public FolderToPick As String
    ''' <summary>Runs on each tick besides the answers.</summary>
    Public EachTick As Action
    Private ReadOnly _timer As New Timer With {.Interval = 20}
    Private ReadOnly _folders As New List(Of String)
    Private ReadOnly _answered As New HashSet(Of Form)
    Private _clickPending As Boolean

    Public Sub New()
        Form.Show()
        Application.DoEvents()
        AddHandler _timer.Tick, AddressOf OnTick
        _timer.Start()
    End Sub

    Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs)
        If EachTick IsNot Nothing Then EachTick()
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            Select Case dialog.GetType().FullName
                Case "System.Windows.Forms.MessageBox+MessageBoxForm"
                    If Not _answered.Add(dialog) Then Continue For
                    Messages.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)))
                    dialog.DialogResult = Answer
                Case "System.Windows.Forms.CommonDialog+DialogForm"
                    If _clickPending Then Continue For
                    If TypeOf dialog.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog) Is FileDialog Then
                        If FilesToOpen Is Nothing Then
                            Click(dialog, "Cancel")
                        Else
                            Dim nameBox As ComboBox = AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                            nameBox.Text = String.Join(" ", FilesToOpen.Select(Function(f) """" & f & """"))
                            Click(dialog, "Open")
                        End If
                    ElseIf FolderToPick Is Nothing Then
                        Click(dialog, "Cancel")
                    Else
                        Form.FolderChooser.SelectedPath = FolderToPick
                        Click(dialog, "OK")
                    End If
            End Select
        Next
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' Clicks the dialog's button after this tick, so that the timer goes on to answer any message
    ''' box the click opens.
    ''' </summary>
    Private Sub Click(ByVal dialog As Form, ByVal text As String)
        Dim button As Button = AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = text)
        _clickPending = True
        dialog.BeginInvoke(New Action(Sub()
                                          button.PerformClick()
                                          _clickPending = False
                                      End Sub))
    End Sub

    ''' <summary>The file dialog starts in folder and opens the given names.</summary>
    Public Sub OpenFromFolder(ByVal folder As String, ByVal ParamArray names() As String)
        Form.OpenFileChooser.InitialDirectory = folder
        FilesToOpen = names
    End Sub

    ''' <summary>
    ''' Makes a new folder holding the given files (paths relative to it), each starting as a .ppt
    ''' file does; returns its path. Dispose deletes it.
    ''' </summary>
    Public Function MakeFolder(ByVal ParamArray files() As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "AppBackupTests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        _folders.Add(folder)
        For Each name As String In files
            Dim file As String = Path.Combine(folder, name)
            Directory.CreateDirectory(Path.GetDirectoryName(file))
            IO.File.WriteAllBytes(file, New Byte() {&HD0, &HCF, &H11, &HE0, &HA1, &HB1, &H1A, &HE1})
        Next
        Return folder
    End Function

    ''' <summary>The names the list shows, in order.</summary>
    Public Function Listed() As String()
        Return Form.ItemList.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
    End Function

    Public Sub PressKey(ByVal target As Control, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {New KeyEventArgs(key)})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
        Form.Dispose()
        For Each folder As String In _folders
            Directory.Delete(folder, True)
        Next
    End Sub
End Class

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
    ''' <summary>The file dialog opens these files; Nothing cancels it.</summary>
    Public FilesToOpen As String()
    ''' <summary>The folder dialog picks this folder; Nothing cancels it.</summary>
    Public FolderToPick As String
    ''' <summary>Runs on each tick besides the answers.</summary>
    Public EachTick As Action
    Private ReadOnly _timer As New Timer With {.Interval = 20}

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
                    Messages.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)))
                    dialog.DialogResult = Answer
                Case "System.Windows.Forms.CommonDialog+DialogForm"
                    If dialog.Text = "Open" Then
                        If FilesToOpen Is Nothing Then
                            ButtonNamed(dialog, "Cancel").PerformClick()
                        Else
                            Form.OpenFileChooser.InitialDirectory = Path.GetDirectoryName(FilesToOpen(0))
                            Dim nameBox As ComboBox = AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                            nameBox.Text = String.Join(" ", FilesToOpen.Select(Function(f) """" & f & """"))
                            ButtonNamed(dialog, "Open").PerformClick()
                        End If
                    ElseIf FolderToPick Is Nothing Then
                        ButtonNamed(dialog, "Cancel").PerformClick()
                    Else
                        Form.FolderChooser.SelectedPath = FolderToPick
                        ButtonNamed(dialog, "OK").PerformClick()
                    End If
            End Select
        Next
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Private Shared Function ButtonNamed(ByVal dialog As Form, ByVal text As String) As Button
        Return AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = text)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
        Form.Dispose()
    End Sub
End Class

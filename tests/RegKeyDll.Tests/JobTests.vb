Imports System.ComponentModel
Imports System.Configuration.Install
Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Lets installutil run on this test assembly: each pass leaves its mark in the current folder.
<RunInstaller(True)>
Public Class MarkInstaller
    Inherits Installer

    ''' <summary>
    ''' Runs before installutil's install pass and writes an empty file in the current directory, so
    ''' the tests must set that directory before clicking.
    ''' </summary>
    Protected Overrides Sub OnBeforeInstall(savedState As IDictionary)
        File.WriteAllText("install.mark", "")
    End Sub

    Protected Overrides Sub OnBeforeUninstall(savedState As IDictionary)
        File.WriteAllText("uninstall.mark", "")
    End Sub
End Class

Public Class JobTests
    ''' <summary>
    ''' This is the base directory of the test AppDomain, which holds RegKeyDll.exe and this test
    ''' dll; RunOn makes it the current directory so that relative paths and marks resolve there.
    ''' </summary>
    Private Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    ' Clicks, and lets answer handle the modal form that the click opens; returns that form's caption.
    Private Shared Function ClickAnswering(button As Button, Optional answer As Action(Of Form) = Nothing) As String
        Dim caption As String = Nothing
        ' PerformClick blocks while the modal form runs its own message loop, and a WinForms timer
        ' still ticks inside that loop, so polling every 300 ms lets the handler reach the dialog.
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    ' Any open form other than the main window is taken as the dialog the click
                    ' opened; the timer stops first so the handler acts on it only once.
                    If TypeOf open IsNot Form1 Then
                        timer.Stop()
                        caption = open.Text
                        If answer Is Nothing Then open.Close() Else answer(open)
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        button.PerformClick()
        ' If the click opened no dialog, the timer is still running here and caption stays
        ' Nothing.
        timer.Stop()
        Return caption
    End Function

    Private Shared Function ControlsOf(parent As Control) As IEnumerable(Of Control)
        ' Yields each child followed by all of its descendants, depth first, so controls nested
        ' inside a dialog's panels are found too.
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(ControlsOf(c)))
    End Function

    ' Clicks button with the path typed in DLLPath, from the test folder; returns the caption shown and the mark left.
    Private Shared Function RunOn(path As String, button As Func(Of Form1, Button), mark As String) As Tuple(Of String, Boolean)
        Environment.CurrentDirectory = Folder
        ' Deleting the mark first means a file left by an earlier run cannot make the check pass.
        File.Delete(mark)
        Using form As New Form1
            form.Show()
            form.DLLPath.Text = path
            Dim caption As String = ClickAnswering(button(form))
            Return Tuple.Create(caption, File.Exists(mark))
        End Using
    End Function

    <Fact>
    Public Sub StartKeepsTheMainWindowUp()
        Dim app As Process = Process.Start("mono", """" & Path.Combine(Folder, "RegKeyDll.exe") & """")
        Try
            ' WaitForExit returns False when the process is still running after 8 seconds, which
            ' is what this test expects.
            Assert.False(app.WaitForExit(8000), "RegKeyDll.exe ended at once")
        Finally
            If Not app.HasExited Then app.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ChooseDllPutsTheFullPathInTheBox()
        Dim chosen As String = Path.Combine(Folder, "RegKeyDll.Tests.dll")
        Dim filter As String = Nothing
        Using form As New Form1
            form.Show()
            ClickAnswering(form.Button1,
                Sub(dialog)
                    Dim boxes = ControlsOf(dialog).OfType(Of ComboBox)()
                    ' Inside the file dialog, the DropDownList combo box shows the current filter,
                    ' and the editable DropDown box takes the file name.
                    filter = boxes.First(Function(b) b.DropDownStyle = ComboBoxStyle.DropDownList).Text
                    boxes.First(Function(b) b.DropDownStyle = ComboBoxStyle.DropDown).Text = chosen
                    ' Clicking the button whose text contains Open accepts the typed name and
                    ' closes the dialog.
                    ControlsOf(dialog).OfType(Of Button)().First(Function(b) b.Text.Contains("Open")).PerformClick()
                End Sub)
            Assert.Equal("Dll files (*.dll*)", filter)
            Assert.Equal(chosen, form.DLLPath.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RegisterRunsInstallutilOnTheDll()
        ' A relative name, resolved from the test folder, should install and leave install.mark.
        ' An empty path should show the error caption and leave no mark.
        Assert.Equal(Tuple.Create("تم التسجيل", True), RunOn("RegKeyDll.Tests.dll", Function(f) f.Button2, "install.mark"))
        Assert.Equal(Tuple.Create("خطأ", False), RunOn("", Function(f) f.Button2, "install.mark"))
        ' Mono's tool takes a full path for a switch and installs nothing: the message has to say so.
        Assert.Equal(Tuple.Create("خطأ", False), RunOn(Path.Combine(Folder, "RegKeyDll.Tests.dll"), Function(f) f.Button2, "install.mark"))
    End Sub

    <Fact>
    Public Sub RemoveRunsInstallutilUninstallOnTheDll()
        ' These are the same relative-name and empty-path cases, run through Button3 for
        ' uninstall.
        Assert.Equal(Tuple.Create("نجاح العملية", True), RunOn("RegKeyDll.Tests.dll", Function(f) f.Button3, "uninstall.mark"))
        Assert.Equal(Tuple.Create("خطأ", False), RunOn("", Function(f) f.Button3, "uninstall.mark"))
    End Sub
End Class

' Lets the user pick a library file, then registers or removes it by running the runtime's
' installutil.exe as a child process and reporting its exit code in a message box. The chosen path
' goes from the file picker into the DLLPath text box. Both action buttons read it back from that
' box, so registering or removing needs a path there first.
Imports System.Diagnostics

Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Reflection

Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim OD As New OpenFileDialog
        OD.Title = "اختيار ملف  Dll "
        OD.InitialDirectory = "C:\"
        OD.Filter = "Dll files (*.dll*)|*.dll*"
        OD.FilterIndex = 2
        OD.RestoreDirectory = True
        ' Only a confirmed dialog updates DLLPath, so cancelling keeps any earlier path.
        If OD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            DLLPath.Text = OD.FileName
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' An empty box stops here, so installutil never runs without a path.
        If DLLPath.Text = "" Then
            MsgBox("يرجي اختيار المكتبة اولا ", vbInformation, "خطأ")
        ElseIf InstallService(DLLPath.Text) Then
            MsgBox("تم التسجيل بنجاح ", vbInformation, "تم التسجيل")
        Else
            MsgBox("فشل التسجيل ", vbInformation, "خطأ")
        End If
    End Sub
    Private Sub RegisterAssemblyForCom()
        Dim asm As [Assembly] = [Assembly].LoadFile("c:\temp\ImageConverter.dll")
        Dim success As Boolean
        Dim regService As New RegistrationServices()
        ' SetCodeBase records the file's location in the COM registration, and the result stays
        ' local to this method.
        success = regService.RegisterAssembly(asm, AssemblyRegistrationFlags.SetCodeBase)
    End Sub
    Public Function InstallService(ByVal ServicePath As String) As Boolean
        ' The tool comes from the directory of the runtime this program runs under, so its version
        ' matches that runtime.
        Dim RegPath As String = Path.Combine(RuntimeEnvironment.GetRuntimeDirectory(), "installutil.exe")
        ' The path is wrapped in quotes so that spaces in it stay a single argument.
        Dim installUtil As Process = Process.Start(RegPath, """" + ServicePath + """")
        installUtil.WaitForExit()
        ' This run installs; its exit code tells the caller whether the library was registered.
        InstallService = installUtil.ExitCode = 0
        installUtil.Dispose()
        ' This second run still blocks until it ends, but its exit code is discarded.
        installUtil = Process.Start(RegPath, "/i """ + ServicePath + """")
        installUtil.WaitForExit()
        installUtil.Dispose()
    End Function
    Public Function UnInstallService(ByVal ServicePath As String) As Boolean
        Dim RegPath As String = Path.Combine(RuntimeEnvironment.GetRuntimeDirectory(), "installutil.exe")
        Dim installUtil As Process = Process.Start(RegPath, """" + ServicePath + """")
        installUtil.WaitForExit()
        installUtil.Dispose()
        ' Only this /u run sets the result, and the exit code of the first run is discarded.
        installUtil = Process.Start(RegPath, "/u """ + ServicePath + """")
        installUtil.WaitForExit()
        ' This run uninstalls; its exit code tells the caller whether the registration was removed.
        UnInstallService = installUtil.ExitCode = 0
        installUtil.Dispose()
    End Function

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If DLLPath.Text = "" Then
            MsgBox("يرجي اختيار المكتبة اولا ", vbInformation, "خطأ")
        ElseIf UnInstallService(DLLPath.Text) Then
            MsgBox("تمت الازالة بنجاح ", vbInformation, "نجاح العملية")
        Else
            MsgBox("فشلت الازالة ", vbInformation, "خطأ")
        End If
    End Sub

    Private Sub GoToMyOfficna_Click(sender As Object, e As EventArgs) Handles GoToMyOfficna.Click
        Process.Start("https://www.officena.net/ib/profile/000000-sample-author/")

    End Sub

    Private Sub WWWICSComToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WWWICSComToolStripMenuItem.Click
        Process.Start("https://www.sample-site.example/")
    End Sub
End Class

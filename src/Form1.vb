''' <summary>
''' A form whose buttons each start a helper console program, located beside this executable, with a
''' 16-character argument string. Each character position is one layer: '1' at a position asks to
''' program that layer, '2' to preview it, and '0' leaves it off. The PGM and PREV buttons set a
''' single position, the Off and Exit buttons send all zeros, and the test button steps through
''' every single-layer and all-layer string in turn. CallConsoleApp is the only place a process is
''' launched. It never waits for or reads the helper's result.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Win32 Sleep blocks the calling thread for the given milliseconds. Here that thread is the UI
    ''' thread, so the form neither repaints nor responds to clicks while it sleeps.
    ''' </summary>
    Declare Sub Sleep Lib "kernel32" Alias "Sleep" (ByVal dwMilliseconds As Integer)

    ''' <summary>
    ''' Each PGM button n sends a string with '1' at position n and '0' everywhere else. For
    ''' example, btnPGM3 sends "0010000000000000", where only the third character is set.
    ''' </summary>
    Private Sub btnPGM1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPGM1.Click
        CallConsoleApp("1000000000000000")
    End Sub

    Private Sub btnPGM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPGM2.Click
        CallConsoleApp("0100000000000000")
    End Sub

    Private Sub btnPgm3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPgm3.Click
        CallConsoleApp("0010000000000000")
    End Sub
    Private Sub btnPGM4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPGM4.Click
        CallConsoleApp("0001000000000000")
    End Sub

    Private Sub btnPgm5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPgm5.Click
        CallConsoleApp("0000100000000000")
    End Sub
    Private Sub btnPGM6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPGM6.Click
        CallConsoleApp("0000010000000000")
    End Sub

    Private Sub btnPGM7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPGM7.Click
        CallConsoleApp("0000001000000000")
    End Sub

    Private Sub btnPGM8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPGM8.Click
        CallConsoleApp("0000000100000000")
    End Sub

    Private Sub btnPGM9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPGM9.Click
        CallConsoleApp("0000000010000000")
    End Sub

    Private Sub btnPGM10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPGM10.Click
        CallConsoleApp("0000000001000000")
    End Sub

    Private Sub btnPGM11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPGM11.Click
        CallConsoleApp("0000000000100000")
    End Sub

    Private Sub btnPGM12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPGM12.Click
        CallConsoleApp("0000000000010000")
    End Sub

    Private Sub btnPGM13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPGM13.Click
        CallConsoleApp("0000000000001000")
    End Sub

    Private Sub btnPGM14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPGM14.Click
        CallConsoleApp("0000000000000100")
    End Sub

    Private Sub btnPGM15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPGM15.Click
        CallConsoleApp("0000000000000010")
    End Sub

    Private Sub btnPGM16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPGM16.Click
        CallConsoleApp("0000000000000001")
    End Sub

    ''' <summary>
    ''' The PREV buttons mirror the PGM buttons position for position but use '2' instead of '1'.
    ''' For example, btnPREV1 sends "2000000000000000".
    ''' </summary>
    Private Sub btnPREV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV1.Click
        CallConsoleApp("2000000000000000")
    End Sub

    Private Sub btnPREV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV2.Click
        CallConsoleApp("0200000000000000")
    End Sub

    Private Sub btnPREV3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV3.Click
        CallConsoleApp("0020000000000000")
    End Sub

    Private Sub btnPREV4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV4.Click
        CallConsoleApp("0002000000000000")
    End Sub

    Private Sub btnPREV5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV5.Click
        CallConsoleApp("0000200000000000")
    End Sub

    Private Sub btnPREV6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV6.Click
        CallConsoleApp("0000020000000000")
    End Sub

    Private Sub btnPREV7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV7.Click
        CallConsoleApp("0000002000000000")
    End Sub

    Private Sub btnPREV8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV8.Click
        CallConsoleApp("0000000200000000")
    End Sub

    Private Sub btnPREV9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV9.Click
        CallConsoleApp("0000000020000000")
    End Sub

    Private Sub btnPREV10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV10.Click
        CallConsoleApp("0000000002000000")
    End Sub

    Private Sub btnPREV11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV11.Click
        CallConsoleApp("0000000000200000")
    End Sub

    Private Sub btnPREV12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV12.Click
        CallConsoleApp("0000000000020000")
    End Sub

    Private Sub btnPREV13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV13.Click
        CallConsoleApp("0000000000002000")
    End Sub

    Private Sub btnPREV14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV14.Click
        CallConsoleApp("0000000000000200")
    End Sub

    Private Sub btnPREV15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV15.Click
        CallConsoleApp("0000000000000020")
    End Sub

    Private Sub btnPREV16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPREV16.Click
        CallConsoleApp("0000000000000002")
    End Sub

    ''' <summary>
    ''' Runs 35 launches in order: the 16 single program strings, the all-'1' string, the 16 single
    ''' preview strings, the all-'2' string, and finally all zeros. The 34 pauses of 600 ms block
    ''' the UI for about 20.4 seconds in total. Launches are not awaited, so the pauses space out
    ''' process starts rather than completions, and helper runs can overlap if one takes longer than
    ''' 600 ms.
    ''' </summary>
    Private Sub btnTestAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestAll.Click
        ' program layers
        CallConsoleApp("1000000000000000") : Sleep(600)
        CallConsoleApp("0100000000000000") : Sleep(600)
        CallConsoleApp("0010000000000000") : Sleep(600)
        CallConsoleApp("0001000000000000") : Sleep(600)
        CallConsoleApp("0000100000000000") : Sleep(600)
        CallConsoleApp("0000010000000000") : Sleep(600)
        CallConsoleApp("0000001000000000") : Sleep(600)
        CallConsoleApp("0000000100000000") : Sleep(600)
        CallConsoleApp("0000000010000000") : Sleep(600)
        CallConsoleApp("0000000001000000") : Sleep(600)
        CallConsoleApp("0000000000100000") : Sleep(600)
        CallConsoleApp("0000000000010000") : Sleep(600)
        CallConsoleApp("0000000000001000") : Sleep(600)
        CallConsoleApp("0000000000000100") : Sleep(600)
        CallConsoleApp("0000000000000010") : Sleep(600)
        CallConsoleApp("0000000000000001") : Sleep(600)
        ' Program All layers
        CallConsoleApp("1111111111111111") : Sleep(600)

        ' Preview layers
        CallConsoleApp("2000000000000000") : Sleep(600)
        CallConsoleApp("0200000000000000") : Sleep(600)
        CallConsoleApp("0020000000000000") : Sleep(600)
        CallConsoleApp("0002000000000000") : Sleep(600)
        CallConsoleApp("0000200000000000") : Sleep(600)
        CallConsoleApp("0000020000000000") : Sleep(600)
        CallConsoleApp("0000002000000000") : Sleep(600)
        CallConsoleApp("0000000200000000") : Sleep(600)
        CallConsoleApp("0000000020000000") : Sleep(600)
        CallConsoleApp("0000000002000000") : Sleep(600)
        CallConsoleApp("0000000000200000") : Sleep(600)
        CallConsoleApp("0000000000020000") : Sleep(600)
        CallConsoleApp("0000000000002000") : Sleep(600)
        CallConsoleApp("0000000000000200") : Sleep(600)
        CallConsoleApp("0000000000000020") : Sleep(600)
        CallConsoleApp("0000000000000002") : Sleep(600)
        ' Preview All layers
        CallConsoleApp("2222222222222222") : Sleep(600)

        ' Ends with no pause on the all-zero string, the same one the Off and Exit buttons send.
        CallConsoleApp("0000000000000000")
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' The all-zero string is sent before closing. Since the launch is not awaited, the form
        ' closes immediately, and the helper may still be running.
        CallConsoleApp("0000000000000000")
        Me.Close() ' done

    End Sub
    ''' <summary>
    ''' cmdString has no declared type, so it is an Object. It is converted implicitly to String
    ''' when assigned to args below. Every caller passes a 16-character string of digits with no
    ''' spaces, so it reaches the helper as a single unquoted argument.
    ''' </summary>
    Private Sub CallConsoleApp(ByVal cmdString)
        Const appName As String = "USB_TallyController_Debug.exe"

        ' The helper is looked up in the folder holding this program, whatever the working folder.
        Dim appPath As String = My.Application.Info.DirectoryPath & "\" & appName
        Dim args As String = cmdString

        ' The existence check runs on every call, so the helper can be added to the folder while
        ' the form is open and the next click will find it.
        If System.IO.File.Exists(appPath) Then
            Dim myProcess As New Process
            myProcess.StartInfo = _
                New ProcessStartInfo(appPath, args)
            ' Turning shell execution off is needed for CreateNoWindow to take effect, because the
            ' window setting is ignored when the shell starts the process.
            myProcess.StartInfo.UseShellExecute = False
            myProcess.StartInfo.CreateNoWindow = True
            ' Start returns as soon as the process is created. No exit code or output is read, so
            ' any error reported by the helper never reaches this form.
            myProcess.Start()
            myProcess.Dispose() ' releases only this program's handle; the helper keeps running
        Else
            ' When the file is missing, nothing is launched and the message shows only the file
            ' name, not the folder that was searched.
            MsgBox("ERROR: Unable to find file '" & appName & "'")

        End If
    End Sub

    ''' <summary>
    ''' Sends the all-zero string, setting every layer position to '0'.
    ''' </summary>
    Private Sub btnOFf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOFf.Click
        CallConsoleApp("0000000000000000")
    End Sub
End Class

' Stand-in for USB_TallyController_Debug.exe, the tally controller's own console program, and for
' the USB tally device it drives; neither can be had here. It lights no lamps: it takes the
' 16-digit lamp code (position N from the left is lamp N; 1 = program, 2 = preview, 0 = off),
' prints the code with the lamps lit on program and on preview, and appends the same line to
' tally.log in its own folder.
Module Program
    Sub Main(ByVal args() As String)
        Dim code As String = args(0)
        Dim line As String = code & " program: " & Lamps(code, "1"c) & " preview: " & Lamps(code, "2"c)
        Console.WriteLine(line)
        ' The form joins its folder and this program's name with a backslash, which Mono takes as
        ' part of the file name: turn it into a separator before taking the folder.
        Dim self As String = Reflection.Assembly.GetEntryAssembly().Location.Replace("\"c, IO.Path.DirectorySeparatorChar)
        IO.File.AppendAllText(IO.Path.Combine(IO.Path.GetDirectoryName(self), "tally.log"), line & Environment.NewLine)
    End Sub

    Private Function Lamps(ByVal code As String, ByVal digit As Char) As String
        Dim lit As New List(Of String)
        For i As Integer = 0 To code.Length - 1
            If code(i) = digit Then lit.Add(CStr(i + 1))
        Next
        If lit.Count = 0 Then Return "none"
        Return String.Join(" ", lit)
    End Function
End Module

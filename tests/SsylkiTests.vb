''' <summary>
''' Checks that a rich text box opens a clicked link only when its InternetLink reads "Да", and that
''' the media's picture is redrawn at the media's new size.
''' </summary>
Public Class SsylkiTests
    Public Sub New()
        Zapustit()
    End Sub

    ''' <summary>A script standing in for xdg-open, first on PATH, writes down the link it is handed.</summary>
    <Fact>
    Sub Ссылка_открывается_только_при_InternetLink_Да()
        Dim papka = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(papka)
        Dim zapis = Path.Combine(papka, "ссылки.txt")
        ' The script appends its first argument and a newline, so the expected record ends in
        ' vbLf.
        File.WriteAllText(Path.Combine(papka, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & zapis & "'" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(papka, "xdg-open")).WaitForExit()
        Dim put = Environment.GetEnvironmentVariable("PATH")
        ' Put first on PATH, the script is found by Process.Start before the system's xdg-open.
        Environment.SetEnvironmentVariable("PATH", papka & ":" & put)
        Dim dokument = ОкноСункар0Текстовый_документ10
        ' OnLinkClicked is protected, so reflection calls it to raise LinkClicked as a click
        ' would.
        Dim nazhat = GetType(RichTextBox).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Try
            dokument.Props.InternetLink = "Нет"
            nazhat.Invoke(dokument, {New LinkClickedEventArgs("http://localhost/net")})
            ' The script runs in another process, so the test waits a second before concluding
            ' nothing was written, and below polls up to 50 times 100 ms for the link.
            Threading.Thread.Sleep(1000)
            Assert.False(File.Exists(zapis))
            dokument.Props.InternetLink = "Да"
            nazhat.Invoke(dokument, {New LinkClickedEventArgs("http://localhost/da")})
            For i = 1 To 50
                If File.Exists(zapis) AndAlso File.ReadAllText(zapis) <> "" Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.Equal("http://localhost/da" & vbLf, File.ReadAllText(zapis))
        Finally
            Environment.SetEnvironmentVariable("PATH", put)
            Directory.Delete(papka, True)
        End Try
    End Sub

    <Fact>
    Sub Картинка_рисуется_в_новом_размере()
        ОкноЗеренТур0Медиа10.Size = New Size(123, 77)
        Assert.Equal(New Size(123, 77), ОкноЗеренТур0Медиа10.Image.Size)
    End Sub
End Class

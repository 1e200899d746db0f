' Checks each View in browser menu item by putting a fake executable with the browser's file name
' first on PATH, then clicking the item. The fake records its own name and first argument, which
' must be the temp testwebpage.html path. That file must hold the head code followed directly by
' the body code. PATH and the scratch folder are restored in Finally, even when an assert fails.
Imports System.IO
Imports CSS_Creator

''' <summary>File > View in Firefox, Internet Explorer, Opera and Google Chrome.</summary>
Public Class BrowserTests

    <Theory>
    <InlineData("ViewInFirefoxToolStripMenuItem", "firefox.exe")>
    <InlineData("ViewInInternetExplorerToolStripMenuItem", "iexplore.exe")>
    <InlineData("ViewInOperaToolStripMenuItem", "opera.exe")>
    <InlineData("ViewInGoogleChromeToolStripMenuItem", "chrome.exe")>
    Sub PageIsWrittenAndTheBrowserStartedWithItsPath(itemName As String, browser As String)
        ' A browser of that name, first on PATH, that writes down how it was started.
        Dim dir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim record = Path.Combine(dir, "started.txt")
        ' A shell script that writes its file name and first argument into started.txt, so it
        ' needs a Unix-like system and the chmod that follows.
        File.WriteAllText(Path.Combine(dir, browser), "#!/bin/sh" & vbLf & "printf '%s %s' ""$(basename ""$0"")"" ""$1"" > """ & record & """" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(dir, browser)).WaitForExit()
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", dir & ":" & oldPath)
        Try
            Dim f = NewPage()
            f.RichTextBox2.Text = "<body><p>seen</p></body></html>"
            Item(f, itemName).PerformClick()
            Dim waited = 0
            ' Polls up to 100 times at 50 ms, about five seconds, since the script runs in a
            ' process of its own.
            While Not File.Exists(record) AndAlso waited < 100
                Threading.Thread.Sleep(50)
                waited += 1
            End While
            Dim page = My.Computer.FileSystem.SpecialDirectories.Temp & "\testwebpage.html"
            Assert.Equal(browser & " " & page, File.ReadAllText(record).TrimEnd())
            Assert.Equal(f.RichTextBox1.Text & f.RichTextBox2.Text, File.ReadAllText(page))
        Finally
            Environment.SetEnvironmentVariable("PATH", oldPath)
            Directory.Delete(dir, True)
        End Try
    End Sub
End Class

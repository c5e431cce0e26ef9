''' <summary>
''' Checks start-up in two ways. The first runs the built executable under mono as a separate
''' process with an argument and reads its log files. The second calls Main in-process, then opens
''' the main window against the test database. The log folder is deleted first, so only text written
''' by this run can match.
''' </summary>
Public Class StartTests
    ''' <summary>The start-up argument MA chooses the company and its database (read from the program's log).</summary>
    <Fact>
    Public Sub ArgumentChoosesCompanyAndDatabase()
        Dim logs = IO.Path.Combine(GlobalFunction.StartPath(), "AppsFolder", "logs")
        If IO.Directory.Exists(logs) Then IO.Directory.Delete(logs, True)
        Dim info As New ProcessStartInfo("mono", """" & IO.Path.Combine(GlobalFunction.StartPath(), "Evnovel.exe") & """ MA") With {.UseShellExecute = False}
        Using program = Process.Start(info)
            Dim text = ""
            ' Polls 100 times at 200 ms, about 20 seconds, and stops as soon as the start message
            ' appears; on timeout the assertion below fails with whatever text was last read.
            For i = 1 To 100
                Threading.Thread.Sleep(200)
                If IO.Directory.Exists(logs) Then
                    ' Every log file is joined because the message may land in any of them, and
                    ' ReadShared is used because the running program still holds the files open.
                    text = String.Join("", IO.Directory.GetFiles(logs).Select(Function(f) ReadShared(f)))
                    If text.Contains("Application started") Then Exit For
                End If
            Next
            ' The process is killed before the assertion so a failed check doesn't leave the child
            ' running.
            program.Kill()
            Assert.Contains("Application started for database muda_abadi_sentosa with application Maju Bersama Jaya", text)
        End Using
    End Sub

    Private Shared Function ReadShared(file As String) As String
        ' FileShare.ReadWrite lets this reader open a file that the logger still has open for
        ' writing; a stricter share mode can be refused.
        Using reader As New IO.StreamReader(New IO.FileStream(file, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite))
            Return reader.ReadToEnd()
        End Using
    End Function

    ''' <summary>Without an argument: CV ObdaRel; the main window shows it, today's date, the user and the five ribbon tabs.</summary>
    <Fact>
    Public Sub MainWindowOpensWithCaptionStatusAndRibbon()
        Global.Evnovel.My.MyProject.Application.Main()
        Assert.Equal("obdarel_cv", GlobalFunction.Database)
        Assert.Equal("SS", GlobalFunction._KodeTransaksi)
        ' Reset comes after Main's assertions because it repoints the program at the test database
        ' and reloads the schema before the window is built.
        TestDb.Reset()
        Dim mdi As New MDI
        Try
            mdi.Show()
            Application.DoEvents()
            Assert.Equal("CV ObdaRel", mdi.Text)
            Assert.Equal("Tanggal " & Now.ToString("dd-MM-yyyy"), mdi.StatusTanggal.Text)
            Assert.Equal("User :Admin", mdi.StatusOperator.Text)
            Assert.Equal({"Master Data", "Transaksi", "Akutansi", "Cetakan", "Setting Program"},
                         mdi.RibbonControlAdv1.Header.MainItems.Cast(Of ToolStripItem).Select(Function(t) t.Text).ToArray())
            ' Selecting the tab is what makes its tools report Visible.
            mdi.RibbonControlAdv1.SelectedTab = mdi.ToolStripTabItem1
            Assert.True(mdi.CustomerTool.Visible)
        Finally
            mdi.Dispose()
        End Try
    End Sub
End Class

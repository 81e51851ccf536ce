''' <summary>
''' Checks that Trace output reaches the fresh working folder's log as FTP Information lines, once
''' per message even after two starts, and that a log path that can't be written throws nothing back
''' into Trace calls.
''' </summary>
Public Class FTPLogTests

    <Fact>
    Public Sub TracedMessages_LandInTheLogAsFTPInformation_Once()
        StartMain()
        StartMain()
        Trace.Write("connected")
        Trace.WriteLine("listing /")
        Dim lines = IO.File.ReadAllLines("SFDLNET2Creator.log")
        Assert.Equal(2, lines.Length)
        Assert.EndsWith("[Information] [FTP] connected", lines(0))
        Assert.EndsWith("[Information] [FTP] listing /", lines(1))
    End Sub

    <Fact>
    Public Sub UnwritableLog_ThrowsNothingBackToTheTracer()
        StartMain()
        ' A folder under the log's name makes appending fail.
        IO.Directory.CreateDirectory("SFDLNET2Creator.log")
        Trace.Write("connected")
        Trace.WriteLine("listing /")
    End Sub

End Class

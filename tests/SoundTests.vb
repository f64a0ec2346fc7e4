Imports System.IO

''' <summary>
''' The sound stand-in (stubs/winmm.c) writes each sound it is handed to the file that
''' WINMM_PLAYED names.
''' </summary>
Public Class SoundTests

    ''' <summary>
    ''' Every test in the class uses this one fixed file, and test parallelization is turned off, so
    ''' no two tests write it at once.
    ''' </summary>
    Private ReadOnly played As String = Path.Combine(Path.GetTempPath, "winmm-played.wav")

    Public Sub New()
        ' The constructor runs before each test, so each test starts with the variable set and no
        ' file left from an earlier run.
        Environment.SetEnvironmentVariable("WINMM_PLAYED", played)
        File.Delete(played)
    End Sub

    Private Shared Function Embedded(ByVal name As String) As Byte()
        ' The resource name is the program's root namespace plus the file name. An unknown name
        ' returns Nothing, and CopyTo then fails.
        Using stream = GetType(frmMain).Assembly.GetManifestResourceStream("TalvoRo.GuitarInstructorv1." & name), copy As New MemoryStream
            stream.CopyTo(copy)
            Return copy.ToArray
        End Using
    End Function

    <Fact>
    Sub EachTunerLabelPlaysItsOwnString()
        Dim tuner As New frmTuner
        tuner.Show()
        For Each pair In {Tuple.Create(tuner.lblLowE, "E6String.wav"), Tuple.Create(tuner.lblA, "AString.wav"), Tuple.Create(tuner.lblD, "DString.wav"),
                          Tuple.Create(tuner.lblG, "GString.wav"), Tuple.Create(tuner.lblB, "BString.wav"), Tuple.Create(tuner.lblHighE, "E1String.wav")}
            ' Deleting before each click makes a missed sound fail on the read, instead of
            ' matching the previous string's file.
            File.Delete(played)
            ClickOn(pair.Item1)
            Assert.Equal(Embedded(pair.Item2), File.ReadAllBytes(played))
        Next
        tuner.Dispose()
    End Sub

    <Fact>
    Sub MetronomeCountsTheBarAndClicksAtTheTempoSetUntilStopped()
        Dim metronome As New frmMetronome
        metronome.Show()
        metronome.nudTempo.Value = 208
        ' 60000 / 208 is about 288.46, and the interval must come out as 288 ms.
        Assert.Equal(288, metronome.tBeat.Interval)
        Dim beats As New List(Of String)
        AddHandler metronome.lblBeat.TextChanged, Sub() beats.Add(metronome.lblBeat.Text)
        Dim started As Date = Date.Now
        metronome.btnStartStop.PerformClick()
        Pump(Function() beats.Count = 5)
        ' The lower bound is five intervals less 50 ms for timer jitter, and the upper bound
        ' allows three times as long on a slow machine.
        Assert.InRange((Date.Now - started).TotalMilliseconds, 5 * 288 - 50, 5 * 288 * 3)
        ' The count wraps from 4 back to 1, so the fifth beat starts a new bar.
        Assert.Equal({"1", "2", "3", "4", "1"}, beats)
        Assert.Equal(Embedded("Click.wav"), File.ReadAllBytes(played))
        metronome.btnStartStop.PerformClick()
        Assert.Equal("Start", metronome.btnStartStop.Text)
        ' 600 ms spans two more intervals, so any beat after stopping would push the count past 5.
        Threading.Thread.Sleep(600)
        Application.DoEvents()
        Assert.Equal(5, beats.Count)
        metronome.Dispose()
    End Sub

End Class

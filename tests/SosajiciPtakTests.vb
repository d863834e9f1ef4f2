Public Class SosajiciPtakTests
    Implements IDisposable

    ' The form as the program creates it: My.Application's main form is this default instance.
    Private ReadOnly Form As SosajiciPtak = _2007_04_19_Sosající_pták.My.MyProject.Forms.SosajiciPtak

    Public Sub New()
        Form.Show()
        Pump(Function() False, 200)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private Shared Sub Pump(done As Func(Of Boolean), milliseconds As Integer)
        Dim clock = Stopwatch.StartNew()
        Do Until done() OrElse clock.ElapsedMilliseconds > milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    <Fact>
    Public Sub StartShowsTheBirdAndTheVesselWithEveryStageAndPose()
        Dim started As Form = Nothing, pictures As List(Of Image) = Nothing
        Using watch As New Timer With {.Interval = 300}
            AddHandler watch.Tick, Sub()
                                       started = _2007_04_19_Sosající_pták.My.MyProject.Application.ApplicationContext.MainForm
                                       pictures = {Form.ptak, Form.nadoba, Form.ptak1, Form.ptak2, Form.nadoba0, Form.nadoba1, Form.nadoba2,
                                                   Form.nadoba3, Form.nadoba4, Form.nadoba5, Form.nadoba6}.Select(Function(box) box.Image).ToList()
                                       started.Close()
                                   End Sub
            watch.Start()
            _2007_04_19_Sosající_pták.My.MyProject.Application.Run(New String() {})
        End Using
        Assert.Same(Form, started)
        Assert.Equal("Sosající pták - práce s objekty Timer a PictureBox", Form.Text)
        Assert.DoesNotContain(Nothing, pictures)
    End Sub
End Class

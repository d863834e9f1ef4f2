' Drives the real form SosajiciPtak as a user does: buttons clicked, its own Timer left to tick while
' messages are pumped, and the modal message box and file dialog answered by a timer of the test's own.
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

    ' Answers each modal window that opens while the returned timer runs.
    Private Shared Function WhenModal(answer As Action(Of Form)) As Timer
        Dim watch As New Timer With {.Interval = 100}
        AddHandler watch.Tick, Sub()
                                   For Each window In Application.OpenForms.Cast(Of Form)().Where(Function(w) w.Modal AndAlso w.Visible).ToList()
                                       answer(window)
                                   Next
                               End Sub
        watch.Start()
        Return watch
    End Function

    ' The texts a message box holds; Mono draws its message itself rather than in a Label.
    Private Shared Function Texts(window As Form) As IEnumerable(Of String)
        Return window.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Where(Function(field) field.FieldType Is GetType(String)).Select(Function(field) CStr(field.GetValue(window)))
    End Function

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

    <Fact>
    Public Sub SosejSwapsThePoseEveryTickDropsTheWaterEverySecondAndSaysWhenEmpty()
        Dim said As IEnumerable(Of String) = Nothing
        Dim birds As New List(Of Image), vessels As New List(Of Image)
        Using WhenModal(Sub(box)
                            said = Texts(box).ToList()
                            box.Close()
                        End Sub)
            Form.btnSosej.PerformClick()
            Pump(Function()
                     If birds.LastOrDefault() IsNot Form.ptak.Image Then
                         birds.Add(Form.ptak.Image)
                         vessels.Add(Form.nadoba.Image)
                     End If
                     Return said IsNot Nothing
                 End Function, 10000)
        End Using

        ' The first tick only puts the starting picture into pose ptak1; each pose ptak2 drops a stage.
        Dim poses As New List(Of Image) From {birds.First()}
        Dim stages As New List(Of Image) From {Form.nadoba0.Image}
        For Each stage In {Form.nadoba1, Form.nadoba2, Form.nadoba3, Form.nadoba4, Form.nadoba5, Form.nadoba6}
            poses.AddRange({Form.ptak1.Image, Form.ptak2.Image})
            stages.AddRange({stages.Last(), stage.Image})
        Next
        Assert.Equal(poses, birds)
        Assert.Equal(stages, vessels)
        Assert.Contains("V nádobě již nic není!", said)
        Assert.False(Form.Casovac.Enabled)
    End Sub

    <Fact>
    Public Sub ResetMidDrinkRefillsTheVesselAndStopsTheBird()
        Form.btnSosej.PerformClick()
        Pump(Function() Form.nadoba.Image Is Form.nadoba1.Image, 3000)
        Assert.Same(Form.nadoba1.Image, Form.nadoba.Image)

        Form.btnReset.PerformClick()
        Pump(Function() False, 1200)
        Assert.Same(Form.nadoba0.Image, Form.nadoba.Image)
        Assert.Same(Form.ptak1.Image, Form.ptak.Image)
        Assert.False(Form.Casovac.Enabled)
    End Sub

    <Fact>
    Public Sub NactiObrazekShowsTheChosenFileAndKeepsTheBirdWhenCancelled()
        Dim bird = Form.ptak.Image
        Using WhenModal(Sub(dialog) dialog.Close())
            Form.btnOtevrit.PerformClick()
        End Using
        Assert.Same(bird, Form.ptak.Image)

        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "sosajici-ptak-test.png")
        Using picture As New Bitmap(7, 5)
            picture.Save(file, Imaging.ImageFormat.Png)
        End Using
        Using WhenModal(Sub(dialog)
                            dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                            CType(dialog.AcceptButton, Button).PerformClick()
                        End Sub)
            Form.btnOtevrit.PerformClick()
        End Using
        Assert.Equal(file, Form.dlgOtevrit.FileName)
        Assert.Equal(New Size(7, 5), Form.ptak.Image.Size)

        ' Cancelled after a choice, the dialog still holds the old file name: that picture must not come back.
        Form.btnReset.PerformClick()
        Using WhenModal(Sub(dialog) dialog.Close())
            Form.btnOtevrit.PerformClick()
        End Using
        Assert.Same(Form.ptak1.Image, Form.ptak.Image)
    End Sub
End Class

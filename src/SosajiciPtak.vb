''' <summary>
''' Animates a bird draining a container on a Windows form: a timer flips the bird between two
''' images and, on every switch to the second one, moves the container image one stage further.
''' Progress is kept only in which template picture each box currently references, compared by
''' reference with Is.
''' </summary>
Public Class SosajiciPtak

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        nadoba.Image = nadoba0.Image
        ptak.Image = ptak1.Image
        Casovac.Stop()
    End Sub

    Private Sub btnSosej_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSosej.Click
        nadoba.Image = nadoba0.Image
        Casovac.Start()
    End Sub

    Private Sub Casovac_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Casovac.Tick
        ' Is compares object references, so a bird image loaded from a file never matches and the
        ' next tick puts back ptak1.
        If ptak.Image Is ptak1.Image Then
            ptak.Image = ptak2.Image
            ' The container advances once every two ticks.
            UberVodu()
        Else
            ptak.Image = ptak1.Image
        End If
    End Sub

    Private Sub UberVodu()
        If nadoba.Image Is nadoba0.Image Then
            nadoba.Image = nadoba1.Image
        ElseIf nadoba.Image Is nadoba1.Image Then
            nadoba.Image = nadoba2.Image
        ElseIf nadoba.Image Is nadoba2.Image Then
            nadoba.Image = nadoba3.Image
        ElseIf nadoba.Image Is nadoba3.Image Then
            nadoba.Image = nadoba4.Image
        ElseIf nadoba.Image Is nadoba4.Image Then
            nadoba.Image = nadoba5.Image
        ElseIf nadoba.Image Is nadoba5.Image Then
            nadoba.Image = nadoba6.Image
            ' Stopping here ends the run at stage six until a button restores stage zero.
            Casovac.Stop()
            MsgBox("V nádobě již nic není!")
        Else
            ' Any image not in the chain, including stage six, wraps back to the first stage.
            nadoba.Image = nadoba0.Image
        End If
    End Sub

    Private Sub btnOtevrit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtevrit.Click
        If dlgOtevrit.ShowDialog() <> DialogResult.OK Then Return
        If Not String.IsNullOrEmpty(dlgOtevrit.FileName) Then ptak.Load(dlgOtevrit.FileName)
    End Sub
End Class

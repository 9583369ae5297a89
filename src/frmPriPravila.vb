''' <summary>
''' Runs a six-step ordering exercise on priority rules, where each button must be clicked in a
''' fixed sequence. Each button's Enabled flag is the only progress state: a step counts as done
''' once its button is disabled, and each later handler checks the button of the step before it. The
''' order is officer, traffic light, priority vehicle, road signs, rail vehicle, then right-hand
''' rule. A click out of order changes nothing and gives no feedback. A finished step shows its
''' numbered label on a dark green background.
''' </summary>
Public Class frmPriPravila

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

    Private Sub RoadSignsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RoadSignsButton.Click
        ' Step 4 is accepted only after step 3 (priority vehicle) is finished.
        If PriorityVehicleButton.Enabled = False Then
            RoadSignsButton.Text = "4. Saobraćajni znaci"
            RoadSignsButton.BackColor = Color.DarkGreen
            RoadSignsButton.Enabled = False
        End If
    End Sub

    Private Sub RightHandRuleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightHandRuleButton.Click
        ' Step 6 needs step 5 to be done, and finishing it also writes the success message to the
        ' result label.
        If TramVehicleButton.Enabled = False Then
            RightHandRuleButton.Text = "6. Pravilo desne strane"
            RightHandRuleButton.BackColor = Color.DarkGreen
            RightHandRuleButton.Enabled = False
            lblRezultat.Text = "           > > >   B R A V O < < <"
            lblRezultat.ForeColor = Color.DarkGreen
        End If
    End Sub

    Private Sub TrafficOfficerButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrafficOfficerButton.Click
        ' Step 1 has no precondition, and disabling the button unlocks step 2.
        TrafficOfficerButton.Text = "1. Saobraćajac"
        TrafficOfficerButton.BackColor = Color.DarkGreen
        TrafficOfficerButton.Enabled = False

    End Sub

    Private Sub PriorityVehicleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriorityVehicleButton.Click
        ' Step 3 is accepted only after step 2 (traffic light) is finished.
        If TrafficLightButton.Enabled = False Then
            PriorityVehicleButton.Text = "3. Vozilo sa prioritetom"
            PriorityVehicleButton.BackColor = Color.DarkGreen
            PriorityVehicleButton.Enabled = False
        End If
    End Sub

    Private Sub TramVehicleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TramVehicleButton.Click
        ' Step 5 is accepted only after step 4 (road signs) is finished.
        If RoadSignsButton.Enabled = False Then
            TramVehicleButton.Text = "5. Šinsko vozilo"
            TramVehicleButton.BackColor = Color.DarkGreen
            TramVehicleButton.Enabled = False
        End If
    End Sub

    Private Sub TrafficLightButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrafficLightButton.Click
        ' Step 2 is accepted only after step 1 (officer) is finished.
        If TrafficOfficerButton.Enabled = False Then
            TrafficLightButton.Text = "2. Semafor"
            TrafficLightButton.BackColor = Color.DarkGreen
            TrafficLightButton.Enabled = False
        End If
    End Sub

End Class

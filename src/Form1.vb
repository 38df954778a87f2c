''' <summary>
''' Turns the entries on the form into a percentage and marks it on the form when Button1 is
''' clicked. The click handler maps each checkbox and text choice to a 0 or 1 indicator and
''' multiplies it by a fixed coefficient. It then applies a logistic transform and floors the result
''' at 50. The percentage is written to score1, and line1 is moved to a matching height. Closing the
''' form ends the application.
''' </summary>
Public Class form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs)

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        Dim resection_con_pas As Integer
        If (resection.Checked) Then
            resection_con_pas = 1
        Else
            resection_con_pas = 0
        End If

        Dim compression_con_pas As Integer
        If (compression.Checked) Then
            compression_con_pas = 1
        Else
            compression_con_pas = 0
        End If
        ' At most one of these is set, and any cs text other than "1" to "5", including empty,
        ' leaves all five at 0.
        Dim cs_1_con_pas As Integer = 0
        Dim cs_2_con_pas As Integer = 0
        Dim cs_3_con_pas As Integer = 0
        Dim cs_4_con_pas As Integer = 0
        Dim cs_5_con_pas As Integer = 0
        If (cs.Text = "1") Then
            cs_1_con_pas = 1
        End If
        If (cs.Text = "2") Then
            cs_2_con_pas = 1
        End If
        If (cs.Text = "3") Then
            cs_3_con_pas = 1
        End If
        If (cs.Text = "4") Then
            cs_4_con_pas = 1
        End If

        If (cs.Text = "5") Then
            cs_5_con_pas = 1
        End If

        Dim type_con_pas As Integer = 0
        If (type.Text = "Placenta accreta") Then
            type_con_pas = 1
        Else
            type_con_pas = 0
        End If
        Dim invasion_con_pas As Integer = 0
        If (invasion.Text = "Complete") Then
            invasion_con_pas = 1
        Else
            invasion_con_pas = 0
        End If
        ' Classic and Low vertical exclude each other, and any other incision text leaves both at
        ' 0.
        Dim incision_classic_con_pas As Integer = 0
        Dim incision_vertical_con_pas As Integer = 0
        If (incision.Text = "Classic") Then
            incision_classic_con_pas = 1
        Else
            incision_classic_con_pas = 0
        End If

        If (incision.Text = "Low vertical") Then
            incision_vertical_con_pas = 1
        Else
            incision_vertical_con_pas = 0
        End If

        Dim incision_placenta_con_pas As Integer = 0
        ' The indicator is 1 only when the answer is "No".
        If (incision_placenta.Text = "No") Then
            incision_placenta_con_pas = 1
        Else
            incision_placenta_con_pas = 0
        End If

        ' With every indicator 0, the sum is just the intercept 4.885112.
        score1.Text = 4.885112 + (cs_1_con_pas * (-2.255268)) + (cs_2_con_pas * (-3.372454)) + (cs_3_con_pas * (-3.628553)) + (cs_4_con_pas * (-3.833024)) + (cs_5_con_pas * (-4.067434)) + (resection_con_pas * 4.630502) + (compression_con_pas * 0.4593884) + (type_con_pas * 1.323544) + (invasion_con_pas * (-1.946806)) + (incision_classic_con_pas * (-3.292435)) + (incision_vertical_con_pas * (-2.69879)) + (incision_placenta_con_pas * 1.626681)
        ' Logistic step: exp(4.885112) is about 132.3, and 132.3 / 133.3 * 100 gives about 99.25,
        ' with score1.Text holding each intermediate value through implicit conversion.
        score1.Text = Math.Exp(score1.Text)
        score1.Text = score1.Text / (1 + score1.Text) * 100

        ' Raising values below 50 keeps line1 from dropping below its 50 position.
        If (score1.Text < 50) Then

            score1.Text = "50"
        End If
        line1.Visible = True

        line1.Location = New Point(635, (682 + 10) - (11.1 * (score1.Text - 50)))

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub form1_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Application.Exit()

    End Sub
End Class

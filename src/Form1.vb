' Computes water pressure on a circular cylinder of given diameter and width, with water of depth
' Depth1 on one side and Depth2 on the other, and shows the results in text boxes. Button4 parses
' the four inputs, works out each side's horizontal and vertical pressure, resultant, angle and
' acting depth, then the combined values, and writes them all to two decimals. Button2 blanks all
' result and input boxes. No state is kept between clicks: every value is a local of Button4's
' handler, and the other handlers are empty.
Option Explicit On
Option Infer Off

Public Class Form1
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Visibility set by Button4 is left unchanged here.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        TotalForce1.Text = ""
        ActD1.Text = ""
        PressureV1.Text = ""
        PressurH1.Text = ""
        Angle1.Text = ""
        Totalpressure1.Text = ""
        Distance1.Text = ""

        TotalForce2.Text = ""
        ActD2.Text = ""
        PressureV2.Text = ""
        PressurH2.Text = ""
        Angle2.Text = ""
        Totalpressure2.Text = ""
        Distance2.Text = ""

        Angle.Text = ""
        Totalpressure.Text = ""
        Distance.Text = ""

        Depth2.Text = ""
        Depth1.Text = ""
        Diameter.Text = ""
        Width.Text = ""
    End Sub

    ''' <summary>
    ''' Runs in one pass: parse inputs, set visibility, find each side's submerged volume (r1, r2),
    ''' then pressures, resultants, angles, acting depths and finally the combined values.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim pi As Double = Math.PI
        Dim r1 As Double
        Dim r2 As Double
        Dim y1 As Double
        Dim y2 As Double
        Dim alpha1 As Double
        Dim m2 As Double
        Dim alpha2 As Double
        Dim capV1 As Double 'capV1水密版上的水體體積
        Dim capV2 As Double 'capV2水密版上的水體體積

        Dim Ph1 As Double
        Dim Ph2 As Double
        Dim Hx1 As Double
        Dim Hx2 As Double
        Dim G As Double
        Dim Pv1 As Double
        Dim Pv2 As Double
        Dim Bita1 As Double
        Dim Bita2 As Double
        Dim Pa1 As Double
        Dim Pa2 As Double
        Dim Hp1 As Double
        Dim Hp2 As Double
        Dim Pa As Double
        Dim Bita As Double
        Dim Hp As Double

        Dim H1 As Double
        Dim H2 As Double

        ' Double.TryParse uses the current culture's decimal separator. A blank or non-numeric
        ' input shows a message and computes nothing.
        Dim Diameter As Double
        Dim Width As Double
        If Not (Double.TryParse(Depth1.Text, H1) And Double.TryParse(Depth2.Text, H2) And
                Double.TryParse(Me.Diameter.Text, Diameter) And Double.TryParse(Me.Width.Text, Width)) Then
            MessageBox.Show("請輸入圓筒直徑,筒寬及水深")
            Exit Sub
        End If

        ' The downstream outputs and their labels are shown only when there is water downstream.
        TotalForce2.Visible = H2 <> 0
        ActD2.Visible = H2 <> 0
        PressureV2.Visible = H2 <> 0
        PressurH2.Visible = H2 <> 0
        Angle2.Visible = H2 <> 0
        Totalpressure2.Visible = H2 <> 0
        Distance2.Visible = H2 <> 0
        Label21.Visible = H2 <> 0
        Label24.Visible = H2 <> 0
        Label23.Visible = H2 <> 0
        Label22.Visible = H2 <> 0
        Label20.Visible = H2 <> 0
        Label19.Visible = H2 <> 0
        Label18.Visible = H2 <> 0
        Label14.Visible = H2 <> 0


        'CircleArea (AO&OB1) 
        If H1 = 0 Then
            r1 = 0
        End If
        If H1 = Diameter Then
            r1 = 1 / 8 * pi * Diameter * Diameter * Width
        End If
        If H1 < Diameter And H1 >= Diameter / 2 Then
            ' -Atan(y/Sqrt(1-y²)) + π/2 equals Acos(y). For example Diameter = 2, Width = 1, H1 =
            ' 1 gives y1 = 0, alpha1 = π/2, m2 = π/2 and r1 = π/4 ≈ 0.785, a quarter of the
            ' circle.
            y1 = (H1 - (Diameter / 2)) / (Diameter / 2)
            alpha1 = -Math.Atan(y1 / Math.Sqrt(1 - y1 * y1)) + pi / 2
            m2 = pi - alpha1
            r1 = 1 / 8 * Diameter * Diameter * Width * m2 + 1 / 8 * Diameter * Diameter * Width * Math.Cos(alpha1) * Math.Sin(alpha1)
        End If
        ' Below mid-height the area is (D²/8)·Width·(m2 − cos m2·sin m2), half a circular segment
        ' whose half-angle m2 has cosine (R − H1)/R; H1 exactly D/2 is taken by the block above.
        If H1 > 0 And H1 < Diameter / 2 Then
            y1 = (Diameter / 2 - H1) / (Diameter / 2)
            m2 = -Math.Atan(y1 / Math.Sqrt(1 - y1 * y1)) + pi / 2
            r1 = 1 / 8 * Diameter * Diameter * Width * m2 - 1 / 8 * Diameter * Diameter * Width * Math.Cos(m2) * Math.Sin(m2)
        End If

        ' Same steps for the downstream depth; m2 is reused as scratch.
        If H2 = 0 Then
            r2 = 0
        End If
        If H2 = Diameter Then
            r2 = 1 / 8 * pi * Diameter * Diameter * Width
        End If
        If H2 < Diameter And H2 >= Diameter / 2 Then
            y2 = (H2 - (Diameter / 2)) / (Diameter / 2)
            alpha2 = -Math.Atan(y2 / Math.Sqrt(1 - y2 * y2)) + pi / 2
            m2 = pi - alpha2
            r2 = 1 / 8 * Diameter * Diameter * Width * m2 + 1 / 8 * Diameter * Diameter * Width * Math.Cos(alpha2) * Math.Sin(alpha2)
        End If
        If H2 > 0 And H2 < Diameter / 2 Then
            y2 = (Diameter / 2 - H2) / (Diameter / 2)
            m2 = -Math.Atan(y2 / Math.Sqrt(1 - y2 * y2)) + pi / 2
            r2 = 1 / 8 * Diameter * Diameter * Width * m2 - 1 / 8 * Diameter * Diameter * Width * Math.Cos(m2) * Math.Sin(m2)
        End If

        Hx1 = H1 / 2
        Hx2 = H2 / 2
        '長方形每米寬度之水體積
        capV1 = Width * H1
        capV2 = Width * H2

        ' G multiplies every pressure below, so it scales all outputs.
        G = 10.1
        ' This must run before Hx1 and Hx2 are reassigned to 2/3 of the depth, because Ph1 =
        ' G·Width·H1²/2. For example, H1 = 2 and Width = 3 give Ph1 = 6·G.
        Ph1 = G * Hx1 * capV1
        Ph2 = G * Hx2 * capV2
        Hx1 = 2 / 3 * H1
        Hx2 = 2 / 3 * H2


        ' Vertical pressure is G times the submerged volume r1 or r2.
        Pv1 = G * r1
        Pv2 = G * r2
        ' In the Diameter = 2, Width = 1, H1 = 1 example, Ph1 = G/2 and Pv1 = G·π/4, so Bita1 =
        ' Atan(π/2) ≈ 57.52°.
        Pa1 = Math.Sqrt(Ph1 * Ph1 + Pv1 * Pv1)
        ' Bita1 is in degrees and is turned back into radians for Hp1. When H1 = 0, Ph1 and Pv1
        ' are both 0, so 0/0 gives NaN here and in capV1, which is shown as text and raises no
        ' error.
        Bita1 = Math.Atan(Pv1 / Ph1) * 180 / pi
        ' Hp1 lowers H1 by R(1 − sin Bita1); in the example sin 57.52° ≈ 0.844, so Hp1 ≈ 0.844.
        Hp1 = H1 - Diameter / 2 * (1 - Math.Sin(Bita1 * pi / 180))

        Pa2 = Math.Sqrt(Ph2 * Ph2 + Pv2 * Pv2)
        Bita2 = Math.Atan(Pv2 / Ph2) * 180 / pi
        Hp2 = H2 - Diameter / 2 * (1 - Math.Sin(Bita2 * pi / 180))

        ' capV1 is reused to hold Ph1 times the lever (R − H1/3) divided by Pv1, which TotalForce1
        ' shows; in the example it is (G/2)(2/3)/(G·π/4) ≈ 0.424.
        capV1 = Ph1 * (Diameter / 2 - H1 / 3) / Pv1
        capV2 = Ph2 * (Diameter / 2 - H2 / 3) / Pv2
        ' For both sides together the vertical pressures add while the horizontal pressures
        ' oppose, hence Pv1 + Pv2 and Ph1 − Ph2.
        Pa = Math.Sqrt((Pv1 + Pv2) * (Pv1 + Pv2) + (Ph1 - Ph2) * (Ph1 - Ph2))
        ' With equal depths Ph1 − Ph2 is 0, so a positive vertical sum gives Atan(+∞) and Bita is
        ' 90.
        Bita = Math.Atan((Pv1 + Pv2) / (Ph1 - Ph2)) / pi * 180
        ' Hp is measured from the upstream depth H1.
        Hp = H1 - Diameter / 2 * (1 - Math.Sin(Bita * pi / 180))
        TotalForce1.Text = capV1.ToString("f2")
        ActD1.Text = Hx1.ToString("f2")
        PressureV1.Text = Pv1.ToString("f2")
        PressurH1.Text = Ph1.ToString("f2")
        Angle1.Text = Bita1.ToString("f2")
        Totalpressure1.Text = Pa1.ToString("f2")
        Distance1.Text = Hp1.ToString("f2")

        TotalForce2.Text = capV2.ToString("f2")
        ActD2.Text = Hx2.ToString("f2")
        PressureV2.Text = Pv2.ToString("f2")
        PressurH2.Text = Ph2.ToString("f2")
        Angle2.Text = Bita2.ToString("f2")
        Totalpressure2.Text = Pa2.ToString("f2")
        Distance2.Text = Hp2.ToString("f2")

        ' These three combined results stay visible whatever H2 is.
        Angle.Text = Bita.ToString("f2")
        Totalpressure.Text = Pa.ToString("f2")
        Distance.Text = Hp.ToString("f2")
    End Sub

    Private Sub CircleHollinnR_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TotalForce_TextChanged(sender As Object, e As EventArgs) Handles TotalForce1.TextChanged

    End Sub

    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles Totalpressure2.TextChanged

    End Sub
End Class

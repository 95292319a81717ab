Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        Dim H, T As Double
        Dim U, D As Double
        ' Each input box must hold a number; else say so and compute nothing.
        If Not (Double.TryParse(WheightUnder.Text, H) AndAlso Double.TryParse(PeriodUnder.Text, T) AndAlso
                Double.TryParse(Wind.Text, U) AndAlso Double.TryParse(Distance.Text, D)) Then
            MessageBox.Show("請在四個輸入欄填入數字")
            Exit Sub
        End If


        ' Wave keeps its results in public fields, so they are read only after Swell has filled
        ' them.
        Dim wav As New Wave
        wav.Swell(H, T, U, D)
        WSwell.Text = wav.Hswell.ToString("f2")
        PeriodSwell.Text = wav.Tswell.ToString("f2")
        tarrive.Text = wav.Tarrive.ToString("f2")

    End Sub

    ''' <summary>
    ''' Empties every input and output box.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        WheightUnder.Text = ""
        PeriodUnder.Text = ""
        Wind.Text = ""
        Distance.Text = ""
        WSwell.Text = ""
        PeriodSwell.Text = ""
        tarrive.Text = ""
    End Sub
End Class

Public Class Wave
    Public Hswell, Tswell, Tarrive As Double
    Public Sub Swell(H As Double, T As Double, U As Double, D As Double)
        Dim x, cc1, cc2, g, y, fetch As Double

        g = 9.81

        cc1 = 0.4

        cc2 = 2

        D = D * 1000
        x = g * H / 0.3 / (U * U)

        ' From x = 1 up no fetch gives H: the results come out NaN.
        y = (1 / Math.Sqrt(1 - x) - 1) / 0.004

        ' With H = 1 and U = 10, x ≈ 0.327, y ≈ 54.7 and fetch ≈ 2990 × 100 / 9.81 ≈ 30500.
        fetch = y * y
        fetch = fetch * U * U / g

        ' For D > 0 the ratio under the root is below 1, so Hswell shrinks from H as D grows.
        Hswell = Math.Sqrt(cc1 * fetch / (cc1 * fetch + D)) * H

        ' Since Hswell / H lies in (0, 1], Tswell lies between T and about 1.41 T.
        Tswell = Math.Sqrt(cc2 + (1 - cc2) * Hswell / H) * T

        ' D is divided by the deep-water group speed g·Tswell / (4π), and the 3600 turns seconds
        ' into hours.
        Tarrive = Math.PI * 4 * D / g / Tswell
        Tarrive /= 3600

    End Sub

End Class

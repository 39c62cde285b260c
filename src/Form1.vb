Imports System.Math

Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        RatioV.Text = ""
        RatioT.Text = ""
        RatioQ.Text = ""
        RatioA.Text = ""
        RatioS.Text = ""
        RatioE.Text = ""
        RatioF.Text = ""
        RatioP.Text = ""
        RatioM.Text = ""
        RatioW.Text = ""
        RatioN.Text = ""
        ' Matching default densities make Dr = 1.
        DensityM.Text = "1.01"
        DensityP.Text = "1.01"
        ScaleL.Text = ""
        ScaleY.Text = ""


    End Sub

    ''' <summary>
    ''' Blank or non-numeric input is reported and nothing is computed; numbers follow the current
    ''' culture's decimal separator. After a reset the two scale boxes are empty.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Md, Dp, Lr, Yr As Double
        If Not (Double.TryParse(DensityM.Text, Md) And Double.TryParse(DensityP.Text, Dp) And
                Double.TryParse(ScaleL.Text, Lr) And Double.TryParse(ScaleY.Text, Yr)) Then
            MessageBox.Show("請在輸入條件中填入數字")
            Return
        End If


        Dim Dr As Double = Dp / Md
        ' Example: Lr = 100, Yr = 25 gives Vr = 5, Tr = 20, Qr = 12500.
        Dim Vr As Double = Sqrt(Yr)
        Dim Tr As Double = Lr / Sqrt(Yr)
        Dim Qr As Double = Lr * Yr ^ 1.5
        Dim AccR As Double = Yr / Lr
        Dim Sr As Double = Lr * Lr * Yr * Dr
        Dim Fr As Double = Lr * Lr * Yr * Dr
        Dim Pr As Double = Yr * Dr
        Dim Mr As Double = Sr * Vr
        Dim Er As Double = Fr * Yr
        Dim Nr As Double
        Dim Wr As Double = Er / Tr
        ' When Yr equals Lr the general formula reduces to Yr^(1/6), so both branches agree; e.g.
        ' Yr = Lr = 64 gives Nr = 2.
        If Yr <> Lr Then
            Nr = (1 / Vr) * (Yr ^ (2 / 3)) * Sqrt(Yr / Lr)
        End If
        If Yr = Lr Then
            Nr = Yr ^ (1 / 6)
        End If

        RatioV.Text = Vr.ToString("f5")
        RatioT.Text = Tr.ToString("f5")
        RatioQ.Text = Qr.ToString("f5")
        RatioA.Text = AccR.ToString("f5")
        RatioS.Text = Sr.ToString("f5")
        RatioE.Text = Er.ToString("f5")
        RatioF.Text = Fr.ToString("f5")
        RatioP.Text = Pr.ToString("f5")
        RatioM.Text = Mr.ToString("f5")
        RatioW.Text = Wr.ToString("f5")
        RatioN.Text = Nr.ToString("f5")
    End Sub

    Private Sub DensityP_TextChanged(sender As Object, e As EventArgs) Handles DensityP.TextChanged

    End Sub

End Class

' Computes similarity scale ratios between a model and its prototype from their densities, surface
' tensions and a length scale ratio. Button1 parses the five inputs, derives each ratio from the
' ones before it and shows them to five decimals. Button2 clears everything and restores the
' default densities.
Imports Microsoft.VisualBasic.Logging

Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Clears every ratio and input box, so a later calculation has to wait until all the inputs
    ''' are typed again.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click '重新輸入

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

        ' Both densities go back to 1.01, so the density ratio is 1 until one of them is edited.
        DensityM.Text = "1.01"
        DensityP.Text = "1.01"

        ScaleL.Text = ""
        TensionP.Text = ""
        TensionM.Text = ""


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click '計算
        Dim RhoM, RhoP, CrL, SigmaM, SigmaP As Double

        ' Empty or non-numeric text is reported and leaves the ratios as they were. A zero model
        ' density or model tension gives Infinity in the ratios.
        Try
            RhoM = Double.Parse(DensityM.Text)
            RhoP = Double.Parse(DensityP.Text)
            CrL = Double.Parse(ScaleL.Text) '長度縮尺比
            SigmaP = Double.Parse(TensionP.Text)
            SigmaM = Double.Parse(TensionM.Text)
        Catch ex As FormatException
            MessageBox.Show("請在各欄輸入數字。", "計算")
            Exit Sub
        End Try

        Dim CrRho, CrTension, CrV, CrT, CrQ, CrA, CrS, CrE, CrF, CrP, CrM, CrW As Double

        ' Every ratio is prototype over model, following the order of the two densities here.
        CrRho = RhoP / RhoM '密度縮尺比

        CrTension = SigmaP / SigmaM '表面張力縮尺比

        ' Matching the Weber number gives V ratio = sqrt(tension/(density·L)). With L=4 and the
        ' other ratios 1, V=0.5 and T=8.
        CrV = Math.Sqrt(CrTension) / Math.Sqrt(CrRho) / Math.Sqrt(CrL) '速度縮尺比

        ' Equals CrL/CrV, so the times in the example above scale by 4/0.5=8.
        CrT = CrL ^ 1.5 / Math.Sqrt(CrTension) * Math.Sqrt(CrRho) '時間縮尺比

        CrQ = CrL * CrL * CrL / CrT '流量縮尺比

        CrA = CrL / CrT / CrT '加速度縮尺比

        ' The following ratios each build on earlier ones, so their order matters. In the example
        ' this is 64, F is 4, P is 0.25, M is 32, E is 16 and W is 2.
        CrS = CrL * CrL * CrL * CrRho

        CrF = CrS * CrA

        CrP = CrF / CrL / CrL

        CrM = CrS * CrV

        CrE = CrF * CrL

        CrW = CrE / CrT




        ' "f5" gives fixed-point text with five decimals, so very small ratios show as 0.00000.
        RatioV.Text = CrV.ToString("f5")
        RatioT.Text = CrT.ToString("f5")
        RatioQ.Text = CrQ.ToString("f5")
        RatioA.Text = CrA.ToString("f5")
        RatioS.Text = CrS.ToString("f5")
        RatioE.Text = CrE.ToString("f5")
        RatioF.Text = CrF.ToString("f5")
        RatioP.Text = CrP.ToString("f5")
        RatioM.Text = CrM.ToString("f5")
        RatioW.Text = CrW.ToString("f5")





    End Sub

    Private Sub DensityP_TextChanged(sender As Object, e As EventArgs) Handles DensityP.TextChanged

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub ScaleL_TextChanged(sender As Object, e As EventArgs) Handles ScaleL.TextChanged

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class

Option Explicit On
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Parses depth, period and height, then fills the linear outputs and the third-order ones.
    ''' Inputs are read in the current culture; a blank or non-numeric one shows a message and
    ''' changes no output.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'step 1
        Dim d As Double
        Dim T As Double
        Dim H As Double
        'step 2 input
        If Not (Double.TryParse(Depth.Text, d) AndAlso Double.TryParse(Period.Text, T) AndAlso Double.TryParse(Height.Text, H)) Then
            MessageBox.Show("請輸入數值")
            Exit Sub
        End If
        ' step3 Compute
        Dim Wave1 As Wave = New Wave()
        '  1st approximation
        Wave1.Newton(d, T)                     ' find all first approx value
        ' All outputs use three decimals, e.g. 0.12345 shows as 0.123.
        Freq.Text = Wave1.k.ToString("f3")
        Length.Text = Wave1.L.ToString("f3")
        Velocity.Text = Wave1.C.ToString("f3")
        Group.Text = Wave1.Cg.ToString("f3")
        ' 3rd approximation
        ' Newton3 is given the linear kd, k and C, so Newton must run first.
        Wave1.Newton3(H, T, Wave1.kd, Wave1.k, Wave1.C)           ' 3rd approx value
        Freq3.Text = Wave1.k3.ToString("f3")
        Length3.Text = Wave1.L3.ToString("f3")
        Velocity3.Text = Wave1.C3.ToString("f3")
        Group3.Text = Wave1.Cg3.ToString("f3")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'rewrite
        Freq.Text = " "
        Length.Text = " "
        Velocity.Text = " "
        Group.Text = " "
        Freq3.Text = " "
        Length3.Text = " "
        Velocity3.Text = " "
        Group3.Text = " "

        ' Inputs are reset to a single space, which is not a number, so computing right after
        ' a reset shows a message until every input is retyped.
        Depth.Text = " "
        Period.Text = " "
        Height.Text = " "
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub Depth_TextChanged(sender As Object, e As EventArgs) Handles Depth.TextChanged

    End Sub

    Private Sub Period_TextChanged(sender As Object, e As EventArgs) Handles Period.TextChanged

    End Sub
End Class

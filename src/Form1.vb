''' <summary>
''' Reads six numeric fields from the form, converts the slope angle from degrees to radians, and
''' has one Wave object compute wavelengths and a breaking wave height. The wavelength at the first
''' depth is saved before the second Newton call overwrites w.L, and that saved value is passed to
''' Breakwave. Label7 and Button2 both clear every field.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim depth, time, c, H, slopeAngle As Double
        Dim siteDepth, length As Double
        ' Double.Parse throws on blank or non-numeric text: one such field shows a message, and
        ' no result changes.
        Try
            depth = Double.Parse(depth0.Text)   '外海水深
            time = Double.Parse(period.Text)  '外海波週期
            c = Double.Parse(constA.Text)     '常數
            H = Double.Parse(wheight.Text)    '外海波波高
            slopeAngle = Double.Parse(slope.Text)  '雨坡面水平角
            siteDepth = Double.Parse(depthb.Text) '推算處水深
        Catch ex As FormatException
            MessageBox.Show("請在每一欄輸入數值")
            Exit Sub
        End Try
        ' Breakwave gets the angle in radians, so 30 degrees becomes about 0.5236.
        slopeAngle = (Math.PI * slopeAngle) / 180   '雨坡面水平角單位轉換
        '----------------------------------------
        Dim w As New Wave   '新增一個木件(w)為Wave型式

        ' The offshore wavelength must be copied into length now, because the next Newton call
        ' replaces w.L.
        w.Newton(depth, time) '程式碼Wave中Newton法求L
        length = w.L        '把L拿來存
        '------------------------------------------------------------
        w.Newton(siteDepth, time)  '計算推算處波長
        ' f2 rounds the display to two decimals, so 45.678 shows as 45.68.
        lengthb.Text = w.L.ToString("f2") '把L拿來存

        '------------------------------------------------------------
        w.Breakwave(siteDepth, length, c, slopeAngle) '計算碎波高
        criticalH.Text = w.Hb.ToString("f2")
        '-----------------------------------------------------------------
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        ' This output is set to a single space, while every other field is set to an empty string.
        lengthb.Text = " "
        criticalH.Text = ""

        depth0.Text = ""
        period.Text = ""
        constA.Text = ""
        wheight.Text = ""
        slope.Text = ""
        depthb.Text = ""
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Reuses the Label7 handler, so both controls clear the same fields.
        Label7_Click(sender, e)
    End Sub
End Class

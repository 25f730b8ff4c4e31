Public Class ViscosidadCinematica

    Private Sub ViscosidadCinematica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UdsViscosidadCinematica.Text = "m2/s"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If dens > 0 And IsNumeric(TextBox1.Text) Then
            ' Multiplying before the unit conversion works because the conversion only scales; 1
            ' cSt at a density of 1000 kg/m3 gives 0.001 kg/m.s.
            Vdin = ConversionUds.UdsConversion_ViscosidadCinematica(TextBox1.Text * dens, UdsViscosidadCinematica.Text, "m2/s") 'kg/m.s
            L_Flow.ViscosidadDinamica.Text = Vdin
        Else
            MsgBox("Se necesita un valor para la densidad")
            Me.Close()
            Exit Sub
        End If
        L_Flow.UdsViscosidadDinamica.SelectedIndex = 0
        Me.Close()
    End Sub
    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress 'solo numeritos en viscosidad
        ' Backspace is always let through; any other key is dropped if it would leave the text
        ' non-numeric even with a digit after it, so "1e" on the way to "1e-6" is kept.
        If InStr(1, "0123456789,.-eE" & Chr(8), e.KeyChar) = 0 Or (e.KeyChar <> Chr(8) And Not IsNumeric(sender.text & e.KeyChar & "0")) Then
            e.KeyChar = ""
        End If
        Dim Simbolo As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        ' Either separator key is entered as the current culture's decimal separator.
        If Simbolo = "." And e.KeyChar = "," Then
            e.KeyChar = "."
        End If
        If Simbolo = "," And e.KeyChar = "." Then
            e.KeyChar = ","
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class

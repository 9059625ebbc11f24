''' <summary>
''' Runs a calculator window. The digit buttons build the number being typed in TextBox1. An
''' operator button parses that text into sayi1, records the operation as a tag in isaret, shows the
''' pending expression in Label1 and clears the field. Eşittir then parses the second operand,
''' computes the result, writes the full expression to Label1 and puts the result back in TextBox1
''' so it can become the next first operand. The form-level fields carry state between these clicks,
''' and the ToolStrip works as a custom title bar for dragging, closing and minimizing.
''' </summary>
Public Class AnaPencere


    ''' <summary>
    ''' These fields are shared by the operator handlers, Eşittir and Sil. isaret keeps the last
    ''' operator tag until another operator replaces it, because Sil does not clear it.
    ''' </summary>
    Dim sayi1, sayi2, sonuc, modsonuc As Double
    Dim isaret As String

    Private Sub Bir_Click(sender As Object, e As EventArgs) Handles Bir.Click
        ' Digit handlers replace a lone "0" so the number never gets a leading zero, and otherwise
        ' append. For example, "0" followed by 1 gives "1", while "12" followed by 1 gives "121".
        If TextBox1.Text = "0" Then
            TextBox1.Text = "1"
        Else
            TextBox1.Text = TextBox1.Text & "1"
        End If
    End Sub

    Private Sub İki_Click(sender As Object, e As EventArgs) Handles İki.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "2"
        Else
            TextBox1.Text = TextBox1.Text & "2"
        End If
    End Sub

    Private Sub Üç_Click(sender As Object, e As EventArgs) Handles Üç.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "3"
        Else
            TextBox1.Text = TextBox1.Text & "3"
        End If
    End Sub

    Private Sub Dört_Click(sender As Object, e As EventArgs) Handles Dört.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "4"
        Else
            TextBox1.Text = TextBox1.Text & "4"
        End If
    End Sub

    Private Sub Beş_Click(sender As Object, e As EventArgs) Handles Beş.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "5"
        Else
            TextBox1.Text = TextBox1.Text & "5"
        End If
    End Sub

    Private Sub Altı_Click(sender As Object, e As EventArgs) Handles Altı.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "6"
        Else
            TextBox1.Text = TextBox1.Text & "6"
        End If

    End Sub

    Private Sub Yedi_Click(sender As Object, e As EventArgs) Handles Yedi.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "7"
        Else
            TextBox1.Text = TextBox1.Text & "7"
        End If
    End Sub

    Private Sub Sekiz_Click(sender As Object, e As EventArgs) Handles Sekiz.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "8"
        Else
            TextBox1.Text = TextBox1.Text & "8"
        End If
    End Sub


    Private Sub Artı_Click(sender As Object, e As EventArgs) Handles Artı.Click
        ' A failed CDbl on empty or non-numeric text is swallowed before isaret is set, so the
        ' operator and sayi1 stay as they were. Eksi, Çarpı and Bölü do the same.
        Try
            sayi1 = CDbl(TextBox1.Text)
            isaret = "arti"
            Label1.Text = CStr(sayi1) & " + "
            TextBox1.Text = ""
            ' After an operator, Çarpı and Bölü stay disabled until Eşittir enables them again. Artı
            ' and Eksi are never disabled.
            Çarpı.Enabled = False
            Bölü.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Eksi_Click(sender As Object, e As EventArgs) Handles Eksi.Click
        Try
            sayi1 = CDbl(TextBox1.Text)
            isaret = "eksi"
            Label1.Text = CStr(sayi1) & " - "
            TextBox1.Text = ""
            Çarpı.Enabled = False
            Bölü.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Çarpı_Click(sender As Object, e As EventArgs) Handles Çarpı.Click
        Try
            sayi1 = CDbl(TextBox1.Text)
            isaret = "çarpı"
            Label1.Text = CStr(sayi1) & " * "
            TextBox1.Text = ""
            Çarpı.Enabled = False
            Bölü.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Bölü_Click(sender As Object, e As EventArgs) Handles Bölü.Click
        Try
            sayi1 = CDbl(TextBox1.Text)
            isaret = "bölme"
            Label1.Text = CStr(sayi1) & " / "
            TextBox1.Text = ""
            Çarpı.Enabled = False
            Bölü.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Eşittir_Click(sender As Object, e As EventArgs) Handles Eşittir.Click
        Çarpı.Enabled = True
        Bölü.Enabled = True
        ' An empty or non-numeric field leaves everything as it is.
        Try
            ' sayi2 is read only here, so the second operand is whatever is in the field when
            ' Eşittir is pressed.
            sayi2 = CDbl(TextBox1.Text)
        Catch ex As Exception
            Exit Sub
        End Try
        ' The tags compared here must match the exact strings set by the operator handlers. If no
        ' operator has been chosen since startup, isaret is Nothing, no branch runs, and only the
        ' final line executes.
        If isaret = "arti" Then
            sonuc = sayi1 + sayi2
            Label1.Text = CStr(sayi1) & " + " & CStr(sayi2) & " = " & CStr(sonuc)
            TextBox1.Text = ""
        ElseIf isaret = "eksi" Then
            sonuc = sayi1 - sayi2
            Label1.Text = CStr(sayi1) & " - " & CStr(sayi2) & " = " & CStr(sonuc)
            TextBox1.Text = ""
        ElseIf isaret = "çarpı" Then
            sonuc = sayi1 * sayi2
            Label1.Text = CStr(sayi1) & " * " & CStr(sayi2) & " = " & CStr(sonuc)
            TextBox1.Text = ""
        ElseIf isaret = "bölme" Then
            ' Division and Mod on Double values do not throw when sayi2 is 0. They yield Infinity
            ' or NaN, which CStr displays as text.
            sonuc = sayi1 / sayi2
            ' Double Mod returns the remainder with the sign of the dividend. For example, 7 / 2
            ' shows 3.5 and Kalan: 1, while -7 / 2 shows -3.5 and Kalan: -1.
            modsonuc = sayi1 Mod sayi2
            Label1.Text = CStr(sayi1) & " / " & CStr(sayi2) & " = " & CStr(sonuc) & vbCrLf & "Kalan: " & CStr(modsonuc)
            TextBox1.Text = ""
        End If
        ' This overwrites the field each branch just cleared, so the result can feed the next
        ' operator click. For example, 3 + 4 shows "3 + 4 = 7" in Label1 and "7" in TextBox1. When
        ' no branch matched, the previous sonuc, or 0 at startup, is shown instead.
        TextBox1.Text = CStr(sonuc)

    End Sub

    Private Sub Virgül_Click_1(sender As Object, e As EventArgs)
        TextBox1.Text = " , "
        Label1.Text = " , "
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub


    Private Sub Yarı2_Click(sender As Object, e As EventArgs) Handles Yarı2.Click

        Try
            ' Halves the current value in place, and text that CDbl cannot parse leaves the field
            ' unchanged. CStr formats the result with the current culture's decimal separator.
            TextBox1.Text = CStr(CDbl(TextBox1.Text) / 2.0)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Clears the numbers and both displays but keeps isaret. So after Sil, with "arti" as the last
    ''' tag, typing 5 and pressing Eşittir shows "0 + 5 = 5".
    ''' </summary>
    Private Sub Sil_Click(sender As Object, e As EventArgs) Handles Sil.Click
        TextBox1.Text = ""
        sayi1 = 0.0
        Label1.Text = ""
        sayi2 = 0.0
        sonuc = 0.0
        modsonuc = 0.0
        Label1.Show()
    End Sub

    Private Sub TemalarDüğmesi_Click(sender As Object, e As EventArgs) Handles TemalarDüğmesi.Click
        ' Show opens the form non-modally, so the calculator stays usable while it is open.
        My.Forms.Temalar.Show()
    End Sub

    Private Sub YardımDüğmesi_Click(sender As Object, e As EventArgs) Handles YardımDüğmesi.Click
        My.Forms.EkBilgi.Show()
    End Sub

    ''' <summary>
    ''' A field holding just "0" stays "0", so repeated zeros do not pile up. Any other text gets a
    ''' zero appended, for example "10" becomes "100".
    ''' </summary>
    Private Sub Sıfır_Click(sender As Object, e As EventArgs) Handles Sıfır.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "0"
        Else
            TextBox1.Text = TextBox1.Text & "0"
        End If
    End Sub

    Private Sub WindowControlBox_MouseDown(sender As Object, e As MouseEventArgs) Handles ToolStrip1.MouseDown
        If e.Button = MouseButtons.Left Then
            ' Mouse capture must be released first, or the ToolStrip would keep receiving the
            ' mouse input. The posted WM_NCLBUTTONDOWN with HT_CAPTION then makes Windows treat
            ' the press as one on the title bar, so the form follows the mouse.
            ToolStrip1.Capture = False
            Const WM_NCLBUTTONDOWN As Integer = &HA1
            Const HT_CAPTION As Integer = &H2
            Dim msg As Message = Message.Create(Handle, WM_NCLBUTTONDOWN, New IntPtr(HT_CAPTION), IntPtr.Zero)
            DefWndProc(msg)
        End If
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Virgül_Click(sender As Object, e As EventArgs) Handles Virgül.Click
        ' Both branches append a comma, so the comparison with sayi1 does not change the outcome.
        ' For example, "12" becomes "12,".
        If TextBox1.Text.StartsWith(sayi1.ToString) Then
            TextBox1.Text += ","
        Else
            TextBox1.Text = TextBox1.Text + ","
        End If

    End Sub

    Private Sub Label1_Click_1(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Dokuz_Click(sender As Object, e As EventArgs) Handles Dokuz.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "9"
        Else
            TextBox1.Text = TextBox1.Text & "9"
        End If
    End Sub

    Private Sub Pi_Click(sender As Object, e As EventArgs) Handles Pi.Click
        ' This replaces whatever was typed instead of appending to it. Because the text is not
        ' "0", a digit pressed next is appended after the trailing space.
        TextBox1.Text = " 3,14159265359 "
    End Sub

    Private Sub Panel7_Paint(sender As Object, e As PaintEventArgs)
        If TextBox1.Text = "0" Then
            TextBox1.Text = "9"
        Else
            TextBox1.Text = TextBox1.Text & "9"
        End If
    End Sub
End Class

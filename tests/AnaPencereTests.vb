<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test drives the program's own windows through their buttons, as a user would.
Public Class AnaPencereTests

    ' A new main window, shown as the program shows it.
    Private Function Pencere() As AnaPencere
        ' Assigning Nothing to a My.Forms default instance disposes it, so the next read builds a
        ' fresh window and no state carries over from an earlier test, including one that closed
        ' it.
        My.Forms.AnaPencere = Nothing
        ' Showing the default instance keeps p the same window that Temalar reaches through
        ' My.Forms.AnaPencere.
        My.Forms.AnaPencere.Show()
        Return My.Forms.AnaPencere
    End Function

    <Fact>
    Public Sub Rakamlar()
        Dim p = Pencere()
        ' The array is ordered by digit, so tuslar(rakam) is the button for rakam.
        Dim tuslar = {p.Sıfır, p.Bir, p.İki, p.Üç, p.Dört, p.Beş, p.Altı, p.Yedi, p.Sekiz, p.Dokuz}
        For rakam = 0 To 9
            ' A lone 0 is replaced by the first digit, and the second is appended; 0 on 0 stays one 0.
            p.Sil.PerformClick()
            p.Sıfır.PerformClick()
            tuslar(rakam).PerformClick()
            tuslar(rakam).PerformClick()
            ' For rakam = 3 the clicks Sil, 0, 3, 3 give "33", which is 3 * 11; for rakam = 0 they
            ' give "0".
            Assert.Equal(If(rakam = 0, "0", CStr(rakam * 11)), p.TextBox1.Text)
        Next
    End Sub

    <Fact>
    Public Sub VirgülVeDörtİşlem()
        Dim p = Pencere()
        p.Bir.PerformClick()
        p.Virgül.PerformClick()
        p.Beş.PerformClick()
        p.Artı.PerformClick()
        p.İki.PerformClick()
        p.Eşittir.PerformClick()
        ' The field uses a comma as decimal separator, and the label shows the whole "a op b =
        ' result" line.
        Assert.Equal("1,5 + 2 = 3,5", p.Label1.Text)
        Assert.Equal("3,5", p.TextBox1.Text)
        ' The result stays in the field for the next operator.
        p.Çarpı.PerformClick()
        p.İki.PerformClick()
        p.Eşittir.PerformClick()
        Assert.Equal("3,5 * 2 = 7", p.Label1.Text)
        p.Bölü.PerformClick()
        p.İki.PerformClick()
        p.Eşittir.PerformClick()
        ' Division adds a second line with the remainder; 7 mod 2 is 1.
        Assert.Equal("7 / 2 = 3,5" & vbCrLf & "Kalan: 1", p.Label1.Text)
        p.Eksi.PerformClick()
        p.Bir.PerformClick()
        p.Eşittir.PerformClick()
        Assert.Equal("3,5 - 1 = 2,5", p.Label1.Text)
        Assert.Equal("2,5", p.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub BoşAlandaİşlemlerHiçbirŞeyiDeğiştirmez()
        Dim p = Pencere()
        For Each tus In {p.Artı, p.Eksi, p.Çarpı, p.Bölü, p.Eşittir, p.Yarı2}
            tus.PerformClick()
        Next
        ' A fresh window shows "." in the label, and these buttons leave both it and the empty
        ' field unchanged.
        Assert.Equal(".", p.Label1.Text)
        Assert.Equal("", p.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Yarısı()
        Dim p = Pencere()
        p.Yedi.PerformClick()
        p.Yarı2.PerformClick()
        Assert.Equal("3,5", p.TextBox1.Text)
        ' A fraction is halved whole.
        p.Yarı2.PerformClick()
        Assert.Equal("1,75", p.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Sil()
        Dim p = Pencere()
        p.Yedi.PerformClick()
        p.Artı.PerformClick()
        p.İki.PerformClick()
        p.Sil.PerformClick()
        ' Sil empties the label too, not just back to ".".
        Assert.Equal("", p.Label1.Text)
        Assert.Equal("", p.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub PiİleÇarpma()
        Dim p = Pencere()
        p.Pi.PerformClick()
        p.Çarpı.PerformClick()
        p.İki.PerformClick()
        p.Eşittir.PerformClick()
        ' The expected value is twice 3,14159265359, so Pi enters pi to eleven decimals.
        Assert.Equal("6,28318530718", p.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub KapatVeKüçült()
        Dim p = Pencere()
        p.ToolStripButton2.PerformClick()
        ' Pumping messages for about one second (20 × 50 ms) lets the minimize take effect before
        ' WindowState is read.
        For i = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
        Assert.Equal(FormWindowState.Minimized, p.WindowState)
        p.ToolStripButton1.PerformClick()
        Assert.True(p.IsDisposed)
    End Sub

    <Fact>
    Public Sub Temalar()
        Dim p = Pencere()
        ' The theme buttons act on My.Forms.AnaPencere, which is p here.
        p.TemalarDüğmesi.PerformClick()
        Assert.True(My.Forms.Temalar.Visible)
        My.Forms.Temalar.Yeşil.PerformClick()
        Assert.Equal(Color.Green, p.BackColor)
        Assert.Null(p.BackgroundImage)
        My.Forms.Temalar.Gri.PerformClick()
        Assert.Equal(Color.DimGray, p.BackColor)
        My.Forms.Temalar.Varsayılan.PerformClick()
        Assert.Equal(Color.Teal, p.BackColor)
        Assert.NotNull(p.BackgroundImage)
    End Sub

    <Fact>
    Public Sub Yardım()
        Dim p = Pencere()
        p.YardımDüğmesi.PerformClick()
        Assert.True(My.Forms.EkBilgi.Visible)
        ' The help button shows EkBilgi titled Yardım, with text that explains the remainder line.
        Assert.Equal("Yardım", My.Forms.EkBilgi.Text)
        Assert.Contains("Kalan", My.Forms.EkBilgi.Label1.Text)
    End Sub
End Class

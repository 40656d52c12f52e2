<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests

    <Fact>
    Public Sub Form1HoldsItsFourTabsAndTheLogo()
        Using form As New WindowsApp2.Form1()
            ' Tab captions are compared in order, so adding or reordering a tab breaks this test.
            Assert.Equal({"(M) Volba třídy osvětlení pro oblast mimo obec",
                          "(C) Volba třídy osvětlení pro oblast ve městech",
                          "(P) Volba třídy osvětlení pro chodníky a cyklo",
                          "Informace"},
                         form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray())
            ' The size checked is that of the loaded image, not of the PictureBox control.
            Assert.Equal(New Drawing.Size(600, 152), form.PictureBox1.Image.Size)
            Assert.Equal("Verze: 2019.9", form.Label38.Text)
            Assert.Equal("Osvětlení veřejných komunikací v2019.9 - Lumex s.r.o.", form.Text)
            ' The version label, the window title and the assembly's informational version must
            ' all carry the same version text. version(0) throws if the attribute is absent.
            Dim version = GetType(WindowsApp2.Form1).Assembly.GetCustomAttributes(GetType(Reflection.AssemblyInformationalVersionAttribute), False)
            Assert.Equal("2019.9", DirectCast(version(0), Reflection.AssemblyInformationalVersionAttribute).InformationalVersion)
        End Using
    End Sub
End Class

Public Class ResourceTests

    ' What the window loads as it opens: its icon and the line under the time fields.
    <Fact>
    Public Sub WindowResourcesLoadFromTheBuild()
        Dim program = Assembly.Load("PNSignature4")
        Dim icon = Assert.IsType(Of Icon)(New ResourceManager("PNSignature4.frm_Signature", program).GetObject("$this.Icon"))
        Assert.Equal(New Size(16, 16), icon.Size)
        Dim line = Assert.IsType(Of Bitmap)(New ResourceManager("PNSignature4.Resources", program).GetObject("Linie1"))
        Assert.Equal(New Size(110, 1), line.Size)
    End Sub
End Class

''' <summary>
''' Checks initial PI and NamePrograma, then that setting NamePrograma shows through ModulAPIPublic.
''' </summary>
Public Class ModulAPIPublicTest
    <Fact>
    Sub SharedCopy()
        Assert.Equal(0.0, PI)
        Assert.Null(NamePrograma)
        NamePrograma = "N"
        Assert.Equal("N", ModulAPIPublic.NamePrograma)
    End Sub
End Class

''' <summary>
''' Checks that values written through pubModule show up in the unqualified verseStr and BitPerMin.
''' </summary>
Public Class PubModuleTests
    <Fact>
    Sub OneCopyIsShared()
        ' Passes only while verseStr is still unassigned.
        Assert.Null(verseStr)
        ReDim verseStr(1)
        Store()
        Assert.Equal("la la", verseStr(1))
        Assert.Equal(120, BitPerMin)
    End Sub

    Private Sub Store()
        pubModule.verseStr(1) = "la la"
        pubModule.BitPerMin = 120
    End Sub
End Class

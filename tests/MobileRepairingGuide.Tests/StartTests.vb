''' <summary>
''' Checks that showing the main form fills each of the five brands' model combo boxes with the
''' model folder names laid out under that brand's folder.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormLoadsModelFoldersIntoModelLists()
        Run({"Nokia/N95", "Sonyericsson/K750", "Samsung/D900", "LG/KG800", "Motorola/V3"},
            Sub(form)
                Assert.Contains("N95", Items(form.CBSelModNokia))
                Assert.Contains("K750", Items(form.CBSelModSony))
                Assert.Contains("D900", Items(form.CBSelModSam))
                Assert.Contains("KG800", Items(form.CBSelModLG))
                Assert.Contains("V3", Items(form.CBSelModMot))
            End Sub)
    End Sub

End Class

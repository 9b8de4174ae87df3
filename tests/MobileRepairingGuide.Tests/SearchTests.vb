''' <summary>
''' Drives the brand panels' fault and keyword filters over laid-out pictures. The Nokia panel opens
''' on "Select All". There, the fault "Testmode" lists both "Test Mode.png" files as model-and-file
''' paths, so a fault written without spaces still matches names that have them. With N95 chosen,
''' "Charging" lists only the bare file name. On the Samsung panel, "chargingfault" keeps D900's
''' "Charging Fault.png" and drops "Keypad.png" and E250's "Charging.png". An empty keyword leaves
''' that list unchanged. With E250 chosen, "charging" lists only "Charging.png".
''' </summary>
Public Class SearchTests

    <Fact>
    Public Sub FaultListsFilesWhosePathHoldsItEvenWithoutItsSpacesAndAModelListsRelativeToItself()
        Run({"Nokia/N95/Test Mode.png", "Nokia/N95/Charging Fault.png", "Nokia/6300/Test Mode.png", "Nokia/6300/Keypad.png"},
            Sub(form)
                form.btn_nokia.PerformClick()
                Assert.Equal("Select All", form.CBSelModNokia.SelectedItem)
                form.CBProblemNokia.SelectedItem = "Testmode"
                Assert.Equal({Native("6300/Test Mode.png"), Native("N95/Test Mode.png")}, Items(form.lstbNokia).OrderBy(Function(name) name))
                form.CBSelModNokia.SelectedItem = "N95"
                form.CBProblemNokia.SelectedItem = "Charging"
                Assert.Equal({"Charging Fault.png"}, Items(form.lstbNokia))
            End Sub)
    End Sub

    <Fact>
    Public Sub KeywordSearchListsMatchesAndAnEmptyKeywordKeepsTheList()
        Run({"Samsung/D900/Charging Fault.png", "Samsung/D900/Keypad.png", "Samsung/E250/Charging.png"},
            Sub(form)
                form.btn_sam.PerformClick()
                form.TBKeywordSam.Text = "chargingfault"
                form.btnsamsearch.PerformClick()
                Assert.Equal({Native("D900/Charging Fault.png")}, Items(form.lstbSamsung))
                form.TBKeywordSam.Text = ""
                form.btnsamsearch.PerformClick()
                Assert.Equal({Native("D900/Charging Fault.png")}, Items(form.lstbSamsung))
                form.CBSelModSam.SelectedItem = "E250"
                form.TBKeywordSam.Text = "charging"
                form.btnsamsearch.PerformClick()
                Assert.Equal({"Charging.png"}, Items(form.lstbSamsung))
            End Sub)
    End Sub

End Class

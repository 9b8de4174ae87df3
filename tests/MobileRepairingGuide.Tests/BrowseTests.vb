''' <summary>
''' Tests that drive the guide form the way a user would, by clicking brand, series and Select All
''' buttons and then checking the model combo boxes, the file lists, the panels and the preview.
''' Each test gives Run a set of paths relative to the brand folders, plus a callback that works on
''' the form. Every assertion on a combo box expects its items in sorted order, so "Select All"
''' falls among the model names rather than at either end.
''' </summary>
Public Class BrowseTests

    <Fact>
    Public Sub ModelsListBareSeriesFiltersAndModelFilesListAndPreviewRelativeToIt()
        Run({"Nokia/N95/Mic Fault.png", "Nokia/N95/Charging/No Power.png", "Nokia/6300/Display Light.png"},
            Sub(form)
                form.btn_nokia.PerformClick()
                Assert.Equal({"6300", "N95", "Select All"}, Items(form.CBSelModNokia))
                ' The series button narrows the list to N95 and drops 6300, but it keeps the
                ' "Select All" entry.
                form.btnnx.PerformClick()
                Assert.Equal({"N95", "Select All"}, Items(form.CBSelModNokia))
                form.CBSelModNokia.SelectedItem = "N95"
                ' A file in a subfolder of the model is listed by its path relative to the model
                ' folder, with the platform's separator. The items are sorted before comparing, so
                ' the order the form fills them in doesn't matter.
                Assert.Equal({Native("Charging/No Power.png"), "Mic Fault.png"}, Items(form.lstbNokia).OrderBy(Function(name) name))
                form.lstbNokia.SelectedItem = "Mic Fault.png"
                ' The preview is driven by a left-button MouseDown on the list, not by the
                ' selection change alone.
                Raise(form.lstbNokia, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                Assert.Equal(IO.Path.Combine(Guides, "Nokia", "N95", "Mic Fault.png"), form.lblFS.Text)
                ' The check is retried through Pump, so the image may appear after the event
                ' handler has returned.
                Assert.True(Pump(Function() form.PBNokia.Image IsNot Nothing AndAlso form.PBNokia.Image.Width = 3))
            End Sub)
    End Sub

    <Fact>
    Public Sub EachBrandButtonShowsOnlyItsPanelAndHighlightsItself()
        Run({}, Sub(form)
                    Dim menu As New Dictionary(Of Button, Panel) From {
                        {form.btn_nokia, form.NokiaPanel}, {form.btn_sony, form.SonyPanel},
                        {form.btn_sam, form.SamsungPanel}, {form.Btn_LG, form.LGPanel},
                        {form.btn_Mot, form.MotorolaPanel}, {form.btn_china, form.ChinaPanel},
                        {form.btn_ppc, form.PPCPanel}, {form.btn_user, form.UserPanel}}
                    ' Every button is clicked in turn, and after each click all eight pairs are
                    ' checked. Only the clicked button's panel may be visible, and only that
                    ' button is Lime. The message names the panel or button that failed and the
                    ' click that came before it.
                    For Each chosen In menu.Keys
                        chosen.PerformClick()
                        For Each entry In menu
                            Dim own = entry.Key Is chosen
                            Assert.True(entry.Value.Visible = own, entry.Value.Name & " after " & chosen.Text)
                            Assert.True(entry.Key.ForeColor = If(own, Color.Lime, Color.Black), entry.Key.Text & " after " & chosen.Text)
                        Next
                    Next
                End Sub)
    End Sub

    <Fact>
    Public Sub SelectAllListsTheWholeBrandRelativeToTheBrandFolder()
        Run({"Sonyericsson/K750/Charging Fault.png", "Sonyericsson/W800/Keypad.png"},
            Sub(form)
                form.btn_sony.PerformClick()
                form.btnallSony.PerformClick()
                form.CBSelModSony.SelectedItem = "K750"
                ' With one model chosen, its files are listed bare, with no model folder in front.
                Assert.Equal({"Charging Fault.png"}, Items(form.lstbSony))
                form.CBSelModSony.SelectedItem = "Select All"
                ' Select All lists every model's files, each prefixed by its model folder.
                Assert.Equal({Native("K750/Charging Fault.png"), Native("W800/Keypad.png")}, Items(form.lstbSony).OrderBy(Function(name) name))
            End Sub)
    End Sub

    <Fact>
    Public Sub SeriesButtonsKeepTheirModelsAndOnlyNokiaDropsSelectAllWithoutAPrefix()
        Run({"Nokia/N95", "Nokia/6300", "Sonyericsson/K750", "Sonyericsson/W800", "Samsung/D900", "Samsung/E250",
             "LG/KG800", "LG/KP500", "Motorola/V3", "Motorola/L7"},
            Sub(form)
                form.btn_nokia.PerformClick()
                form.btnnx.PerformClick()
                Assert.Equal({"N95", "Select All"}, Items(form.CBSelModNokia))
                form.btnAllN.PerformClick()
                ' Nokia's all-series button is the only one that leaves out "Select All". The
                ' other brands' buttons below keep it.
                Assert.Equal({"6300", "N95"}, Items(form.CBSelModNokia))
                form.btn_sony.PerformClick()
                form.btnK.PerformClick()
                Assert.Equal({"K750", "Select All"}, Items(form.CBSelModSony))
                form.btnallSony.PerformClick()
                Assert.Equal({"K750", "Select All", "W800"}, Items(form.CBSelModSony))
                form.btn_sam.PerformClick()
                form.btnd.PerformClick()
                Assert.Equal({"D900", "Select All"}, Items(form.CBSelModSam))
                form.btnsamall.PerformClick()
                Assert.Equal({"D900", "E250", "Select All"}, Items(form.CBSelModSam))
                form.Btn_LG.PerformClick()
                form.btn1LG.PerformClick()
                Assert.Equal({"KG800", "Select All"}, Items(form.CBSelModLG))
                form.btnalllg.PerformClick()
                Assert.Equal({"KG800", "KP500", "Select All"}, Items(form.CBSelModLG))
                form.btn_Mot.PerformClick()
                form.btnVmot.PerformClick()
                ' Only V3 survives this series filter, while L7 stays out until the all button is
                ' clicked.
                Assert.Equal({"Select All", "V3"}, Items(form.CBSelModMot))
                form.btnallmot.PerformClick()
                Assert.Equal({"L7", "Select All", "V3"}, Items(form.CBSelModMot))
            End Sub)
    End Sub

End Class

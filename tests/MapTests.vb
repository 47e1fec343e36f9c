Imports System.Windows.Forms
Imports Xunit

Public Class MapTests

    <Theory>
    <InlineData(1)> <InlineData(2)> <InlineData(3)> <InlineData(4)> <InlineData(5)>
    Sub AddMapPutsTheChosenMapAtTheEndOfTheRotation(ByVal tab As Integer)
        Using form As Form = ShownForm()
            Dim choose As ComboBox = Find(Of ComboBox)(form, "ChooseMap" & tab)
            choose.Text = "mp_toujane"
            Click(form, "AddMap" & tab)
            choose.Text = "my_custom_map"
            Click(form, "AddMap" & tab)

            Assert.Equal({"mp_toujane", "my_custom_map"}, Find(Of ListBox)(form, "MapList" & tab).Items.Cast(Of String)())
        End Using
    End Sub

    <Theory>
    <InlineData(1)> <InlineData(2)> <InlineData(3)> <InlineData(4)> <InlineData(5)>
    Sub RemoveMapTakesTheSelectedMapOut(ByVal tab As Integer)
        Using form As Form = ShownForm()
            Dim maps As ListBox = Find(Of ListBox)(form, "MapList" & tab)
            maps.Items.AddRange({"mp_rhine", "mp_harbor", "mp_decoy"})
            ' Index 1 is mp_harbor, the middle entry, so the check also shows that the maps on
            ' either side keep their order.
            maps.SelectedIndex = 1
            Click(form, "RemoveMap" & tab)

            Assert.Equal({"mp_rhine", "mp_decoy"}, maps.Items.Cast(Of String)())
        End Using
    End Sub
End Class

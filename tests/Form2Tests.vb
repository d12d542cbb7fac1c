Imports C1.Win.C1List

' Runs against the sample customers of src/Tabelle1.sql, through the DSN C1Combobox that ODBCINI names.
Public Class Form2Tests

    ''' <summary>
    ''' Searches nested controls too, so controls inside containers are found; Single throws unless
    ''' exactly one control has the name.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Lists the text each item displays, in list order, so assertions compare what the user sees
    ''' rather than the bound rows.
    ''' </summary>
    Private Shared Function Shown(combo As C1Combo) As String()
        Return combo.Items.Cast(Of Object)().Select(Function(item) combo.GetItemText(item)).ToArray()
    End Function

    <Fact>
    Public Sub LoadFillsCountriesOnceSortedAndCustomersSortedByShortName()
        Using form As New Form2
            form.Show()
            Dim countries = Find(Of C1Combo)(form, "SCountry")
            Dim customers = Find(Of C1Combo)(form, "ID")
            Assert.Equal({"Austria", "France", "Germany", "Switzerland"}, Shown(countries))
            ' The list follows the short-name column rather than the shown name, which is why
            ' Zeltbau Schmidt KG comes before Weinmeier OHG.
            Assert.Equal({"Alpen Holz AG", "Bergmeister Kaese AG", "Dupont et Fils SARL", "Meier Maschinenbau GmbH", "Zeltbau Schmidt KG", "Weinmeier OHG"}, Shown(customers))
            ' Of the customer combo's twelve display columns, only the second is visible.
            Assert.Equal({False, True, False, False, False, False, False, False, False, False, False, False}, customers.Splits(0).DisplayColumns.Select(Function(c) c.Visible).ToArray())
            ' Loading fills both lists but leaves neither with a selection.
            Assert.Equal("", countries.Text)
            Assert.Equal("", customers.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SearchFiltersByNamePartCountryBothOrNeither()
        Using form As New Form2
            form.Show()
            Dim name = Find(Of TextBox)(form, "SCustomer")
            Dim countries = Find(Of C1Combo)(form, "SCountry")
            Dim customers = Find(Of C1Combo)(form, "ID")
            Dim search = Find(Of Button)(form, "BtnLFSuchen")

            ' The name filter matches anywhere in the name and ignores case, so "meier" finds both
            ' Meier Maschinenbau GmbH and Weinmeier OHG.
            name.Text = "meier"
            search.PerformClick()
            Assert.Equal({"Meier Maschinenbau GmbH", "Weinmeier OHG"}, Shown(customers))

            name.Text = ""
            ' Index 2 of the sorted countries is Germany, so only German customers remain.
            countries.SelectedIndex = 2
            search.PerformClick()
            Assert.Equal({"Meier Maschinenbau GmbH", "Zeltbau Schmidt KG"}, Shown(customers))

            ' Both filters apply together, and only one German customer has "meier" in its name.
            name.Text = "meier"
            search.PerformClick()
            Assert.Equal({"Meier Maschinenbau GmbH"}, Shown(customers))

            name.Text = ""
            ' An empty country text counts as no country filter, so all six customers return.
            countries.Text = ""
            search.PerformClick()
            Assert.Equal(6, customers.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingACustomerShowsItsDetailsAndAnEmptyChoiceClearsThem()
        Using form As New Form2
            form.Show()
            Dim customers = Find(Of C1Combo)(form, "ID")
            Dim details = {"CStreet", "CZipCode", "CDistrict", "CRegion", "CCountry", "CInfo", "CStatus", "CStatusInfo"}
            Dim shownDetails = Function() details.Select(Function(label) Find(Of Label)(form, label).Text).ToArray()

            ' Index 4 follows the load order, which makes it Zeltbau Schmidt KG.
            customers.SelectedIndex = 4
            Assert.Equal("Zeltbau Schmidt KG", customers.Text)
            Assert.Equal({"Ringstrasse 40", "50667", "Innenstadt", "Nordrhein-Westfalen", "Germany", "Delivery only on Mondays", "Blocked", "Open invoices"}, shownDetails())

            customers.SelectedIndex = 0
            Assert.Equal({"Seeweg 3", "6020", "Innsbruck", "Tirol", "Austria", "", "Active", ""}, shownDetails())

            ' Emptying the combo's text clears every detail label.
            customers.Text = ""
            Assert.Equal({"", "", "", "", "", "", "", ""}, shownDetails())
        End Using
    End Sub

End Class

''' <summary>
''' Lets a user look up customers from an Access database over ODBC: a country combo is filled with
''' the distinct countries, and a customer combo lists matching customers by name. On load, both
''' combos are filled. The search button builds an optional WHERE clause and its positional
''' parameters in form fields, then refills the customer combo from them. Choosing a customer copies
''' that row's address and status columns into text boxes.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Scratch SQL text that each fill routine overwrites before building its adapter.
    ''' </summary>
    Dim SqlStr As String
    ''' <summary>
    ''' Filter written by the search button and read by fuelleCustomerID. Before any search it is
    ''' Nothing, so Len gives 0 and no WHERE is added.
    ''' </summary>
    Dim SqlWhere As String
    ''' <summary>
    ''' Values bound to the "?" placeholders by position, so they must be added in the same order as
    ''' the placeholders appear in SqlWhere.
    ''' </summary>
    Dim SqlParams As New List(Of Object)

#Region "Load Forms and close Forms"
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The country list is filled before the customer list. The customer list starts
            ' unfiltered because no search has set SqlWhere yet.
            fuelleSCountry()
            fuelleCustomerID()

        Catch ex As Exception
            MsgBox("Fehler 'Form2_Load' : " & vbNewLine & ex.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

#Region "Fullfill ID Combo Controls)"
    Private Sub fuelleSCountry()
        Try
            Dim ds As New DataSet
            Dim daC As System.Data.Odbc.OdbcDataAdapter
            ' GROUP BY yields one row per distinct country, sorted, so each country appears once
            ' in the combo.
            SqlStr = "SELECT CCountry " _
                & "FROM Tabelle1 " _
                & "GROUP BY CCountry " _
                & "ORDER BY CCountry;"
            daC = New System.Data.Odbc.OdbcDataAdapter(SqlStr, "MaxBufferSize=2048;FIL=MS Access;DSN=C1Combobox;PageTimeout=5;DBQ=C:\Temp\C1Combobox.mdb;DriverId=25")
            daC.Fill(ds, "CountryList")
            With SCountry
                .ClearItems()
                ' The data source is detached before the members are set, so the new table is
                ' bound with the new DisplayMember and ValueMember.
                .DataSource = Nothing
                .DisplayMember = "CCountry"
                .DefColWidth = 171
                .ValueMember = "CCountry"
                .DataSource = ds.Tables("CountryList")
            End With
        Catch ex As Exception
            MsgBox("Fehler 'fuelleSCountry' : " & vbNewLine & ex.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BtnLFSuchen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLFSuchen.Click
        Try
            ' Parameters from the previous search are dropped so that only this search's values
            ' are bound.
            SqlParams.Clear()
            If Len(SCustomer.Text) > 0 And Len(SCountry.Text) > 0 Then
                SqlWhere = "CustomerName LIKE ? and CCountry = ?"
                ' Wrapping the input in "%" gives a substring match, for example "mei" becomes
                ' "%mei%".
                SqlParams.Add("%" & SCustomer.Text & "%")
                SqlParams.Add(SCountry.Text)
            ElseIf Len(SCustomer.Text) > 0 Then
                SqlWhere = "CustomerName LIKE ?"
                SqlParams.Add("%" & SCustomer.Text & "%")
            ElseIf Len(SCountry.Text) > 0 Then
                SqlWhere = "CCountry = ?"
                SqlParams.Add(SCountry.Text)
            Else
                ' With both boxes empty, the filter is emptied, so every customer is listed again.
                SqlWhere = ""
            End If
            fuelleCustomerID()
        Catch ex As Exception
            MsgBox("Fehler 'BtnLFSuchen_Click' : " & vbNewLine & ex.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub fuelleCustomerID()
        Try
            Dim ds As New DataSet
            Dim daC As System.Data.Odbc.OdbcDataAdapter
            ' Column order here fixes the indexes 0 to 11 used below to hide columns and in
            ' ID_TextChanged: 3 is CStreet and 11 is CStatusInfo.
            SqlStr = "SELECT ID, CustomerName, CustomerShortName, CStreet, CZipCode, CDistrict, CRegion, CCodeCountry, CCountry, CInfo, CStatus, CStatusInfo " _
                & "FROM Tabelle1 "
            ' The SELECT text ends with a space, and " Order by" adds its own, so the clause joins
            ' whether or not a WHERE is present.
            If Len(SqlWhere) > 0 Then SqlStr = SqlStr & "WHERE " + SqlWhere
            SqlStr = SqlStr & " Order by CustomerShortName"
            daC = New System.Data.Odbc.OdbcDataAdapter(SqlStr, "MaxBufferSize=2048;FIL=MS Access;DSN=C1Combobox;PageTimeout=5;DBQ=C:\Temp\C1Combobox.mdb;DriverId=25")
            For Each param As Object In SqlParams
                ' ODBC ignores the name "?" and binds each value by its position.
                daC.SelectCommand.Parameters.AddWithValue("?", param)
            Next
            daC.Fill(ds, "CustomerList")
            With ID
                .ClearItems()
                .DataSource = Nothing
                .DisplayMember = "CustomerName"
                .DefColWidth = 440
                .ValueMember = "ID"
                .DataSource = ds.Tables("CustomerList")
                ' Every column except index 1 (CustomerName) is hidden, so the dropdown shows
                ' names only while ID remains the value.
                .Splits(0).DisplayColumns(0).Visible = False
                .Splits(0).DisplayColumns(2).Visible = False
                .Splits(0).DisplayColumns(3).Visible = False
                .Splits(0).DisplayColumns(4).Visible = False
                .Splits(0).DisplayColumns(5).Visible = False
                .Splits(0).DisplayColumns(6).Visible = False
                .Splits(0).DisplayColumns(7).Visible = False
                .Splits(0).DisplayColumns(8).Visible = False
                .Splits(0).DisplayColumns(9).Visible = False
                .Splits(0).DisplayColumns(10).Visible = False
                .Splits(0).DisplayColumns(11).Visible = False
            End With
        Catch ex As Exception
            MsgBox("Fehler 'fuelleCustomerID' : " & vbNewLine & ex.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ID.TextChanged
        Try
            ' An empty text means no customer is selected, so all detail boxes are cleared in the
            ' Else branch.
            If Len(ID.Text) > 0 Then
                ' Each box is copied from its column index, so CustomerShortName (2) and
                ' CCodeCountry (7) are not shown. A value whose text is empty is written as "".
                If ID.Columns(3).Value.ToString.Length > 0 Then CStreet.Text = ID.Columns(3).Value Else CStreet.Text = ""
                If ID.Columns(4).Value.ToString.Length > 0 Then CZipCode.Text = ID.Columns(4).Value Else CZipCode.Text = ""
                If ID.Columns(5).Value.ToString.Length > 0 Then CDistrict.Text = ID.Columns(5).Value Else CDistrict.Text = ""
                If ID.Columns(6).Value.ToString.Length > 0 Then CRegion.Text = ID.Columns(6).Value Else CRegion.Text = ""
                If ID.Columns(8).Value.ToString.Length > 0 Then CCountry.Text = ID.Columns(8).Value Else CCountry.Text = ""
                If ID.Columns(9).Value.ToString.Length > 0 Then CInfo.Text = ID.Columns(9).Value Else CInfo.Text = ""
                If ID.Columns(10).Value.ToString.Length > 0 Then CStatus.Text = ID.Columns(10).Value Else CStatus.Text = ""
                If ID.Columns(11).Value.ToString.Length > 0 Then CStatusInfo.Text = ID.Columns(11).Value Else CStatusInfo.Text = ""
            Else
                CStreet.Text = ""
                CZipCode.Text = ""
                CDistrict.Text = ""
                CRegion.Text = ""
                CCountry.Text = ""
                CInfo.Text = ""
                CStatus.Text = ""
                CStatusInfo.Text = ""
            End If
        Catch ex As Exception
            MsgBox("Error 'ID_TextChanged' :" & vbNewLine & ex.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region
End Class

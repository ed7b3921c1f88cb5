' Lists contacts from OutlookDB in a combo box, shows the phone numbers of whichever contact is
' selected in a second combo, and opens a properties dialog for that contact. Loading builds an
' ID/Name table and binds it, which fires the selection handler. That handler fetches the contact
' by the selected ID and rebuilds the phone list. The folder and group fields must be set by
' whoever opens this form, since the properties button passes them on.
Imports System.Data.SqlServerCe
Imports Microsoft.Office.Interop

Public Class frmNewCall
    Public intCurrentFolder As Integer
    Public intCurrentGroupe As Integer

    Private Sub frmNewCall_Load(ByVal ssender As Object, ByVal eE As EventArgs) Handles Me.Load
        FillContacts()
        ' Selecting index 0 on an empty list would throw, so it is only done when at least one
        ' contact was loaded.
        If comContacts.Items.Count > 0 Then
            comContacts.SelectedIndex = 0
        End If
    End Sub

    Private Sub FillContacts()
        comContacts.Items.Clear()

        Dim table As DataTable = OutlookDB.GetAllContacts
        Dim tableContcats As New DataTable
        tableContcats.Columns.Add("ID")
        tableContcats.Columns.Add("Name")

        For Each rowSubject As DataRow In table.Rows
            Dim row As DataRow = tableContcats.NewRow
            row("ID") = rowSubject("cnt_id")
            ' Parts are joined with single spaces, so a contact with first "Ann", empty middle and
            ' last "Lee" shows as "Ann  Lee" with a double space.
            row("Name") = rowSubject("cnt_FirstName") & " " & rowSubject("cnt_middleName") & " " & rowSubject("cnt_LastName")

            tableContcats.Rows.Add(row)
        Next

        ' ValueMember goes first: setting DataSource raises SelectedIndexChanged, which reads
        ' SelectedValue as the ID to list the first contact's numbers.
        comContacts.ValueMember = "ID"
        comContacts.DisplayMember = "Name"
        comContacts.DataSource = tableContcats
    End Sub

    Private Sub properties()

        strEditCase = "Edit"
        ' The ID column was added without a type, so SelectedValue holds text and CInt turns it
        ' back into the integer contact ID.
        intContactID = CInt(comContacts.SelectedValue)
        intFolderID = intCurrentFolder
        intGroupID = intCurrentGroupe

        ' The shared values are assigned before ShowDialog, so they already hold this contact,
        ' folder and group when the modal dialog opens.
        My.Forms.frmProperties.ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnCall_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCall.Click

    End Sub

    Private Sub btnProperties_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnProperties.Click
        properties()
    End Sub

    Private Sub comContacts_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles comContacts.SelectedIndexChanged
        Try
            Dim objOutlookContacts As New OutlookContacts()
            OutlookDB.GetContact(CInt(comContacts.SelectedValue), objOutlookContacts)

            comPhoneNumber.Items.Clear()

            ' In Visual Basic, comparing a string to Nothing treats Nothing as an empty string, so
            ' both null and empty numbers are left out.
            If Not objOutlookContacts.BusinessFax = Nothing Then
                comPhoneNumber.Items.Add("Business Fax: " & objOutlookContacts.BusinessFax)
            End If

            If Not objOutlookContacts.BusinessPhone = Nothing Then
                comPhoneNumber.Items.Add("Business: " & objOutlookContacts.BusinessPhone)
            End If

            If Not objOutlookContacts.homeFax = Nothing Then
                comPhoneNumber.Items.Add("Home Fax: " & objOutlookContacts.homeFax)
            End If

            If Not objOutlookContacts.HomePhone = Nothing Then
                comPhoneNumber.Items.Add("Home: " & objOutlookContacts.HomePhone)
            End If

            If Not objOutlookContacts.BusinessIpPager = Nothing Then
                comPhoneNumber.Items.Add("IP Phone: " & objOutlookContacts.BusinessIpPager)
            End If

            If Not objOutlookContacts.HomeMobile = Nothing Then
                comPhoneNumber.Items.Add("Mobile: " & objOutlookContacts.HomeMobile)
            End If

            If Not objOutlookContacts.Pager = Nothing Then
                comPhoneNumber.Items.Add("Pager: " & objOutlookContacts.Pager)
            End If

            ' A placeholder line is added so the combo is not empty when the contact has no
            ' numbers at all.
            If comPhoneNumber.Items.Count = 0 Then
                comPhoneNumber.Items.Add("No Phone Numbers Available")
            End If

        Catch ex As Exception

        End Try
    End Sub

End Class

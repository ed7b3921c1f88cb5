' Shows a dialog for choosing an exam, a language and a set of its part ids, and returns them
' through arrTestedParts. Picking an exam or a language reloads the parts dropdown from the exam
' parts table and clears the chosen list. Parts are added by button or Enter, without duplicates,
' and removed one at a time. Start packs the choices in a fixed order and closes with OK.
Imports System.Data.SqlServerCe
Imports System.Media

Public Class frmTestParts : Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    Private tblArabicParts As DataTable
    Private tblEnglishParts As DataTable
    Public arrTestedParts As New ArrayList

    Private Sub frmTestedParts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ExamForms.CustomMyButtons(Me)

        Me.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString

        Exam_Exams_InfoTableAdapter.Fill(DsDataQueries.Exam_Exams_Info)
        Dim Row As DataRow
        ' Rows with exam_id 0, 15 or 13 are removed from the loaded table, so those exams are
        ' never offered in the exam list.
        For Each Row In DsDataQueries.Exam_Exams_Info.Select("exam_id = 0 or exam_id = 15 or exam_id = 13")
            DsDataQueries.Exam_Exams_Info.Rows.Remove(Row)
        Next
    End Sub


    Private Sub ddlLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlLanguage.SelectedIndexChanged
        PopulateParts()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' A value of -1 or Nothing means no real part is selected, so nothing is added then.
        If ddlSelectedParts.SelectedValue <> -1 And ddlSelectedParts.SelectedValue IsNot Nothing Then
            If lstSelectedParts.Items.Contains(ddlSelectedParts.SelectedValue) = False Then _
            lstSelectedParts.Items.Add(ddlSelectedParts.SelectedValue)
        End If
        ddlSelectedParts.Focus()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If lstSelectedParts.SelectedItems.Count > 0 Then _
        lstSelectedParts.Items.Remove(lstSelectedParts.SelectedItems(0))
    End Sub


    Private Sub btnStartExam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartExam.Click
        If lstSelectedParts.Items.Count > 0 Then
            ' The order is fixed: exam id at index 0, language at 1, exam text at 2, then every
            ' chosen part id. Readers of arrTestedParts rely on these positions. Nothing happens
            ' while the chosen list is empty.
            arrTestedParts.Add(ddlExams.SelectedValue)
            If ddlLanguage.SelectedItem = "Arabic" Then
                arrTestedParts.Add(Language.Arabic)
            Else
                arrTestedParts.Add(Language.English)
            End If
            arrTestedParts.Add(ddlExams.Text)
            arrTestedParts.AddRange(lstSelectedParts.Items)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub ddlExams_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddlExams.SelectedIndexChanged
        PopulateParts()
        ' Setting the first language raises its change event, which calls PopulateParts again.
        If ddlLanguage.SelectedIndex = -1 Then ddlLanguage.SelectedIndex = 0
    End Sub

    Private Sub ddlSelectedParts_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ddlSelectedParts.KeyDown
        If e.KeyData = Keys.Enter Then
            ' Enter in the dropdown acts as a click on Add.
            btnAdd_Click(sender, e)
        End If
    End Sub

    Private Sub PopulateParts()
        If ddlExams.SelectedValue <> -1 And ddlLanguage.SelectedItem IsNot Nothing Then
            ' Chosen parts belong to the previous exam or language, so they are dropped.
            lstSelectedParts.Items.Clear()
            With New dsDataQueriesTableAdapters.Exam_partsTableAdapter
                ' Both tables are fetched in one step; the two calls differ only in their second
                ' argument.
                tblArabicParts = .GetDataByExam(ddlExams.SelectedValue, 1)
                tblEnglishParts = .GetDataByExam(ddlExams.SelectedValue, 2)
            End With

            If ddlLanguage.SelectedItem = "Arabic" Then
                ddlSelectedParts.DataSource = tblArabicParts
            Else
                ddlSelectedParts.DataSource = tblEnglishParts
            End If
            ' Showing and storing part_id makes the added list items the ids themselves.
            ddlSelectedParts.DisplayMember = "part_id"
            ddlSelectedParts.ValueMember = "part_id"
        End If
    End Sub
End Class

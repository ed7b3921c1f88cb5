' Looks up localized text strings by numeric key ID or by keyword from a key table loaded once
' through a typed table adapter and cached in tblDataKeys. Both GetKey overloads follow the same
' path: reload the cache if it is unset, filter it with DataTable.Select, then pick the Arabic or
' English column from the first match. The language comes from the optional argument, or, when
' that is left at its default, from the global candidate's language. A missing key yields an empty
' string rather than an error.
Imports System.Data.SqlServerCe

Public Class AGCAkeys

    Private tblDataKeys As DataTable

    Public Sub New()
        FillDataKeys()
    End Sub

    ''' <summary>
    ''' Any failure while loading ends the whole process with End after the message box, so code
    ''' after construction never sees a half-built instance.
    ''' </summary>
    Private Sub FillDataKeys()

        Try
            Dim dtDatakeysAdapter As New dsDataQueriesTableAdapters.Exam_KeysTableAdapter
            tblDataKeys = dtDatakeysAdapter.GetData()
        Catch excp As Exception
            MessageBox.Show("Please grant permission to the current windows user. If you are using Windows XP make sure that this user has ADMINISTRATOR priviliges, else if you are using Windows VISTA or Windows 7 grant permission by using the User Account Control (UAC) feature of your operating system.")
            End
        End Try


    End Sub

    ''' <summary>
    ''' Language rule for both overloads: an explicit Arabic argument gives key_ar and any other
    ''' explicit value gives key_en. With the default argument, key_ar is used only when
    ''' objGlobalCandidate exists and its language is Arabic; otherwise key_en. Example: GetKey(7)
    ''' with an Arabic candidate returns key_ar of the row whose key_id is 7.
    ''' </summary>
    Public Function GetKey(ByVal intKeyID As Integer, Optional ByVal CustomLanguage As TORVATECLanguage = TORVATECLanguage.Nothing) As String

        If (tblDataKeys Is Nothing) Then
            FillDataKeys()
        End If
        Dim rowSelected As DataRow()
        ' The integer is joined straight into the filter expression, so "key_id=7" matches
        ' numerically. Only the first matching row is read.
        rowSelected = tblDataKeys.Select("key_id=" & intKeyID)
        If (rowSelected.Length = 0) Then
            GetKey = ""
            Exit Function
        End If

        If (CustomLanguage = TORVATECLanguage.Nothing) Then
            If (objGlobalCandidate Is Nothing) Then
                GetKey = rowSelected(0).Item("key_en")
                Exit Function
            Else
                If (objGlobalCandidate.CAN_Language = Language.Arabic) Then
                    GetKey = rowSelected(0).Item("key_ar")
                    Exit Function
                Else
                    GetKey = rowSelected(0).Item("key_en")
                    Exit Function
                End If
            End If
        Else
            If (CustomLanguage = TORVATECLanguage.Arabic) Then
                GetKey = rowSelected(0).Item("key_ar")
                Exit Function
            Else
                GetKey = rowSelected(0).Item("key_en")
                Exit Function
            End If
        End If

    End Function

    ''' <summary>
    ''' Works like the ID overload but matches on the key_key_word column.
    ''' </summary>
    Public Function GetKey(ByVal keyWord As String, Optional ByVal CustomLanguage As TORVATECLanguage = TORVATECLanguage.Nothing) As String

        If (tblDataKeys Is Nothing) Then
            FillDataKeys()
        End If

        Dim rowSelected As DataRow()
        ' Single quotes are doubled so the keyword stays one string literal in the Select
        ' expression, e.g. O'Neil becomes 'O''Neil'.
        rowSelected = tblDataKeys.Select("key_key_word = '" & Replace(keyWord, "'", "''") & "'")
        If (rowSelected.Length = 0) Then
            GetKey = ""
            Exit Function
        End If

        If (CustomLanguage = TORVATECLanguage.Nothing) Then
            If (objGlobalCandidate Is Nothing) Then
                GetKey = rowSelected(0).Item("key_en")
                Exit Function
            Else
                If (objGlobalCandidate.CAN_Language = Language.Arabic) Then
                    GetKey = rowSelected(0).Item("key_ar")
                    Exit Function
                Else
                    GetKey = rowSelected(0).Item("key_en")
                    Exit Function
                End If
            End If
        Else
            If (CustomLanguage = TORVATECLanguage.Arabic) Then
                GetKey = rowSelected(0).Item("key_ar")
                Exit Function
            Else
                GetKey = rowSelected(0).Item("key_en")
                Exit Function
            End If
        End If

    End Function

End Class

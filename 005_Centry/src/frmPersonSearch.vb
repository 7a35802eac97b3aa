' Lets the user search persons, optionally together with phone book entries, and pick one as the
' dialog result. Trazi builds a parameterized query from the name box, the case box and the limit
' box, marks each row with an icon and binds the result to Grid. Enter, a double click or the save
' button then go through ReturnPerson. A person row sets SelectedPersonId and closes with OK. A
' phone book row can be turned into a new person through NewPerson, which does the same once
' AddPersonModal returns an id.
Imports ObdaBex.Database
Imports ObdaBex.Workspace.Classes
Imports ObdaBex.Functions.Functions
Imports ObdaBex.Workspace

Public Class frmPersonSearch
    Private CurrentAlias As String = ""
    Private CurrentTable As String = "person"
    Private CurrentQuery As String = "SELECT * FROM vwPerson"
    Private CurrentWhere As String = ""
    Private CurrentOrderBy As String = ""
    ''' <summary>
    ''' Icons are encoded once per form, and the same arrays are assigned to every result row.
    ''' </summary>
    Private bUser As Byte() = ImageToByteArray(My.Resources.user_16, Imaging.ImageFormat.Png)
    Private bPhoneBook As Byte() = ImageToByteArray(My.Resources.ios_phone_book_16, Imaging.ImageFormat.Png)
    ''' <summary>
    ''' Set only through its backing field, by ReturnPerson or NewPerson, just before DialogResult
    ''' becomes OK; otherwise it stays Nothing.
    ''' </summary>
    Public ReadOnly Property SelectedPersonId As Long?
    ''' <summary>
    ''' When false, the phone_book union is left out, so only persons are listed.
    ''' </summary>
    Public Property ShowPhoneBook As Boolean = True
    ''' <summary>
    ''' When true, results are limited to persons that appear in document_person.
    ''' </summary>
    Public Property MustHaveCase As Boolean = False

    Private Sub pb_clear_Click(sender As Object, e As EventArgs) Handles pb_clear.Click
        SearchName.Text = ""
        SearchCase.Text = ""
    End Sub
    Private Sub Trazi()
        Try
            ShowWaitForm("Pretraga u tijeku", "", Me)
            ' {0} is a slot for the TOP clause, filled in after the WHERE is built; the person
            ' column, 1 for vwPerson and 0 for phone_book, tells the two sources apart later.
            Dim sql As String = "SELECT {0} a.* FROM  (SELECT id, name, address, city_zip, city_name, phone_preview, 1 AS person FROM vwPerson "
            If ShowPhoneBook Then
                sql &= " UNION ALL SELECT id, name, address, zip, city, phone, 0 FROM phone_book "
            End If
            sql &= ") a"
            Dim search As String = ""
            Dim searchTerm As String = Trim(SearchName.Text)
            Dim dbParameters As DatabaseLayerParameter() = Nothing
            ' @name keeps the whole term with spaces turned into wildcards, so "ana kov" becomes
            ' "ana%kov" for the address, city and phone checks.
            AddDabaseLayerParameter(dbParameters, "name", Types.DatabaseLayerDBType.String, searchTerm.Replace(" ", "%"))
            Dim counter As Integer = 0
            ' Each word must appear somewhere in the name, in any order; for example "ana kov"
            ' gives @p1 "ana" and @p2 "kov", joined by AND. An empty box still yields one empty
            ' word whose LIKE matches every name, so search is never empty after this loop.
            For Each word As String In searchTerm.Split(" ")
                counter += 1
                AddDabaseLayerParameter(dbParameters, "p" & Trim(counter.ToString), Types.DatabaseLayerDBType.String, Trim(word))
                search &= " AND a.name LIKE '%' + @p" & Trim(counter.ToString) & " + '%'"
            Next
            ' Mid(...,5) drops the leading " AND", leaving the name conditions as one group.
            If search <> "" Then search = " OR (" & Mid(search, 5) & ")"

            If SearchAll.Checked Then
                search &= " OR a.address LIKE '%' + @name + '%' OR a.city_name LIKE '%' + @name + '%' OR a.phone_preview LIKE '%' + @name + '%'"
            End If
            ' Drops the leading " OR " and wraps the name group plus any SearchAll alternatives in
            ' one outer group, so the AND filters below apply to all of them.
            search = " OR (" & Mid(search, 5) & ")"

            ' Keeps only persons linked to a document whose case_number contains the text; phone
            ' book rows drop out.
            If Trim(SearchCase.Text) <> "" Then
                AddDabaseLayerParameter(dbParameters, "case", Types.DatabaseLayerDBType.String, Trim(SearchCase.Text))
                search &= " AND person=1 AND a.id IN (SELECT person_id FROM document_person dp INNER JOIN document d ON dp.document_id=d.id AND d.case_number LIKE '%' + @case + '%')"
            End If

            If MustHaveCase Then search &= " AND person=1 AND a.id IN (SELECT person_id FROM document_person)"

            ' Removes the leading " OR", leaving for example "((name conditions)) AND person=1
            ' ..." for the WHERE.
            search = Mid(search, 4)
            sql &= " WHERE " & search

            ' "-" means no row limit; any other text, 50 after load, is placed as TOP n.
            If SearchMax.Text = "-" Then
                sql = String.Format(sql, "")
            Else
                sql = String.Format(sql, "TOP " & SearchMax.Text)
            End If

            Dim dt = Common.GetDataTable(sql, dbParameters)
            ' Adds the icon column if the query did not return one.
            If dt.Columns("image") Is Nothing Then dt.Columns.Add("image", GetType(Object))
            For Each dr As DataRow In dt.Rows
                If dr("person") = 1 Then
                    dr("image") = bUser
                Else
                    dr("image") = bPhoneBook
                End If
            Next
            Grid.DataSource = dt
            KillWaitForm()
        Catch ex As Exception
            KillWaitForm()
            Message(ex, True)
        End Try
    End Sub

    Private Sub pb_search_Click(sender As Object, e As EventArgs) Handles pb_search.Click
        Trazi()
    End Sub

    Private Sub View_KeyDown(sender As Object, e As KeyEventArgs) Handles View.KeyDown
        If e.KeyCode = Keys.Enter Then
            ReturnPerson()
        End If
    End Sub

    Private Sub View_MouseDown(sender As Object, e As MouseEventArgs) Handles View.MouseDown
        If e.Button = MouseButtons.Left AndAlso e.Clicks = 2 Then
            ReturnPerson()
        End If
    End Sub

    Private Sub SearchName_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchName.KeyDown, SearchCase.KeyDown
        If e.KeyCode = Keys.Return Then
            Trazi()
        End If
    End Sub

    Private Sub ReturnPerson()
        Try
            ' With no selection the dialog stays open.
            If View.SelectedRowsCount <= 0 Then Return

            Dim dr As DataRow = View.GetDataRow(View.GetSelectedRows(0))

            If dr("person") = 1 Then
                _SelectedPersonId = View.GetDataRow(View.GetSelectedRows(0))("id")
                Me.DialogResult = DialogResult.OK
            Else
                ' Phone book rows have no person id, so the user is offered to create a person,
                ' and the row id goes to AddPersonModal as phone_book_id.
                Dim result = MsgBox("Odabrali ste zapis iz imenika. Napraviti novu osobu u sustavu prema podacima iz imenika?", MsgBoxStyle.YesNo)
                If result <> MsgBoxResult.Yes Then Exit Sub

                Dim prms As New ElreVexParameterCollection
                prms.Add(New ElreVexParameterItem("phone_book_id", dr("id")))

                NewPerson(prms)
            End If
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        ReturnPerson()
    End Sub

    Private Sub pb_new_person_Click(sender As Object, e As EventArgs) Handles pb_new_person.Click
        NewPerson()
    End Sub

    ''' <summary>
    ''' If AddPersonModal returns Nothing, the search dialog stays open and SelectedPersonId is
    ''' unchanged.
    ''' </summary>
    Private Sub NewPerson(Optional Parameters As ElreVexParameterCollection = Nothing)
        Dim idPerson = AddPersonModal(Parameters)
        If idPerson IsNot Nothing Then
            _SelectedPersonId = idPerson
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub frmPersonSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Default limit, which Trazi turns into TOP 50.
        SearchMax.Text = "50"
    End Sub
End Class

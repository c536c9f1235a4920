''' <summary>
''' Shows one list row for each record returned by the table adapter's GetDataByYr query, with its
''' DSL, PSL and name values, and closes with OK only when at least one row is checked. On load,
''' InitListView builds the three columns, and then LoadData reads every record and hands each one
''' to AddList.
''' </summary>
Public Class DialogSelectDSL

    ''' <summary>
    ''' If no item is checked, a message is shown and the dialog stays open; otherwise the result is
    ''' OK.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If lvDSL.CheckedItems.Count = 0 Then
            MsgBox("Please select at least one DSL")
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DialogSelectDSL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The columns must exist before LoadData adds rows, because each row carries two subitems
        ' that line up with the PSL and Name columns.
        InitListView(lvDSL)
        LoadData()
    End Sub


    Private Sub LoadData()
        Dim da As New DataSet1TableAdapters.tblASIFrameTableAdapter
        Dim dt As DataSet1.tblASIFrameDataTable
        dt = da.GetDataByYr
        Dim dsl As String
        Dim psl As String
        Dim name As String
        ' An empty result leaves the list with only its headers.
        If dt.Count <= 0 Then
        Else
            Dim i As Integer
            For i = 0 To dt.Count - 1
                ' Each field is read on its own, so a read that throws (for example, a null column
                ' on a typed row) becomes an empty string, and the row is still added.
                Try
                    dsl = dt(i).DSLNO
                Catch ex As Exception
                    dsl = ""
                End Try

                Try
                    psl = dt(i).PSLNO
                Catch ex As Exception
                    psl = ""
                End Try

                Try
                    name = dt(i).NAME
                Catch ex As Exception
                    name = ""
                End Try

                AddList(lvDSL, dsl, psl, name)

            Next
        End If
        da.Dispose()
    End Sub

    Public Sub InitListView(ByRef lvDslList As ListView)
        Try
            ' Clearing both items and columns lets repeated calls rebuild exactly three columns
            ' rather than append more.
            lvDslList.Items.Clear()
            lvDslList.Columns.Clear()
            lvDslList.View = View.Details
            lvDslList.FullRowSelect = False
            lvDslList.GridLines = True
            lvDslList.Columns.Add("DSL")
            lvDslList.Columns.Add("PSL")
            lvDslList.Columns.Add("Name")
            lvDslList.MultiSelect = True
        Catch ex As Exception
        End Try
    End Sub


    Public Sub AddList(ByRef lvDslList As ListView, ByVal dsl As String, ByVal psl As String, ByVal name As String)

        If lvDslList Is Nothing Then Exit Sub
        Try
            Dim aList As New List(Of ListViewItem)
            Dim item As New ListViewItem

            item.Text = dsl
            item.SubItems.Add(psl)
            item.SubItems.Add(name)

            aList.Add(item)
            lvDslList.Items.AddRange(aList.ToArray)
            ' Widths are recomputed after each row, so the columns fit the widest content added so
            ' far.
            lvDslList.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
        Catch ex As Exception
        End Try
    End Sub

End Class

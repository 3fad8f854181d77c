''' <summary>
''' Fills the trans table and filters its rows by typed text in the column named by Lang and by the
''' chosen type; Lang must be set before filtering.
''' </summary>
Public Class F_trans
    ''' <summary>
    ''' Column name that the text search is applied to.
    ''' </summary>
    Private Lang As String

    Public Sub changeLang(ByVal str As String)
        Lang = str
        Label3.Text = Lang
        changeFilter()
    End Sub

    Private Sub F_trans_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TransTableAdapter.Fill(Me.ShipDataSet.trans)
        Me.TransTableAdapter.Fill(Me.ShipDataSet.trans)
        changeLang(F_menu.CB_Lang.Text)
        CB_type.SelectedIndex = 0
        ' Rebuilds the filter now that the type selection is set.
        changeFilter()

    End Sub

    Private Sub T_starName_TextChanged(sender As Object, e As EventArgs) Handles T_starName.TextChanged, CB_type.SelectedIndexChanged
        changeFilter()
    End Sub

    Sub changeFilter()

        Dim str As String = ""
        If T_starName.Text <> "" Then
            str &= Lang & " like'%" & EscapeLike(T_starName.Text) & "%'"
        End If

        If CB_type.Text <> "全部" Then
            If str = "" Then
                str = "类型 like '%" & CB_type.Text & "%'"
            Else
                str &= "and 类型 like '%" & CB_type.Text & "%'"
            End If

        End If

        ' An empty filter string shows every row.
        TransBindingSource.Filter = str

    End Sub
End Class

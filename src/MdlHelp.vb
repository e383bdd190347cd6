' The code lookup that the business program's forms call: HelpShow lists the code and name
' rows of the help key's table in a modal list. Enter or a double-click on a row gives back
' that row's xField column; Esc or closing the list gives back xStart unchanged.
Public Module MdlHelp
    Public Function HelpShow(ByVal xKey As String, ByVal xFormName As String, ByVal xStart As String, ByVal xField As String) As String
        Dim mQuery As String
        Select Case LCase(Trim(xKey))
            Case "brancode" : mQuery = "select brancode,branname from branch order by brancode"
            Case "acctcode" : mQuery = "select acctcode,acctname from acctmast order by acctcode"
            Case Else : Return xStart
        End Select
        Using xHelp As New HelpForm
            xHelp.Text = xKey
            xHelp.Grid.DataSource = GetData(dsnCompType, dsnCompStr, mQuery)
            If xHelp.ShowDialog = DialogResult.OK Then
                Return CType(xHelp.Grid.CurrentRow.DataBoundItem, DataRowView)(xField).ToString
            End If
        End Using
        Return xStart
    End Function

    Private Class HelpForm
        Inherits Form
        Public WithEvents Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .MultiSelect = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}

        Public Sub New()
            Controls.Add(Grid)
            Size = New Size(500, 400)
            StartPosition = FormStartPosition.CenterScreen
        End Sub

        Private Sub Pick()
            If Grid.CurrentRow IsNot Nothing Then DialogResult = DialogResult.OK
        End Sub

        Private Sub Grid_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Grid.CellDoubleClick
            If e.RowIndex >= 0 Then Pick()
        End Sub

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            Select Case keyData
                Case Keys.Enter
                    Pick()
                    Return True
                Case Keys.Escape
                    Close()
                    Return True
            End Select
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function
    End Class
End Module

' Loads the ChangeFoodRule and ChangeFoodRuleProdContainer tables through their table adapters,
' and saves pending edits in a fixed order: container deletions, rule deletions, rule additions
' and edits, then container additions and edits.
Imports TALMEBEX.Services.FoodManagement.Datasets.ChangeFoodRuleDatasetTableAdapters

Partial Public Class ChangeFoodRuleDataset
    Public Sub FillChangeFoodRuleDataset()
        Dim changeFoodRuleTbl As New ChangeFoodRuleTableAdapter
        changeFoodRuleTbl.GetChangeFoodRules(ChangeFoodRule)

        Dim changeFoodRuleProdContainerTbl As New ChangeFoodRuleProdContainerTableAdapter
        changeFoodRuleProdContainerTbl.GetChangeFoodRuleProdContainers(ChangeFoodRuleProdContainer)

    End Sub

    Public Overridable Sub SaveChangeFoodRuleDataset()
        Dim changeFoodRuleTableAdapter As New ChangeFoodRuleTableAdapter
        Dim changeFoodRuleProdContainerTableAdapter As New ChangeFoodRuleProdContainerTableAdapter
        Dim deletedRows() As DataRow
        Dim changedRows() As DataRow

        ' Deleted rows are selected on their own so their deletes reach the database before any
        ' insert or update, and container rows go before rule rows.
        deletedRows = _
         ChangeFoodRuleProdContainer.Select(Nothing, Nothing, DataViewRowState.Deleted)
        changeFoodRuleProdContainerTableAdapter.Update(deletedRows)

        deletedRows = _
            ChangeFoodRule.Select(Nothing, Nothing, DataViewRowState.Deleted)
        changeFoodRuleTableAdapter.Update(deletedRows)

        ' Combining Added and ModifiedCurrent gathers new and edited rows in one batch, while
        ' unchanged rows are skipped.
        changedRows = ChangeFoodRule.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        changeFoodRuleTableAdapter.Update(changedRows)

        changedRows = _
            ChangeFoodRuleProdContainer.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        changeFoodRuleProdContainerTableAdapter.Update(changedRows)
    End Sub

End Class

' Loads five related food-rule tables into this instance and writes pending changes in four of
' them back to the database. Both load methods fill the same tables through one adapter each. The
' get variant also returns the instance itself. Saving runs in three phases: link-row deletions
' before their parents, then inserts and updates with parents first, then participant-profile
' deletions last. Product categories are loaded but not written back.
Partial Class FoodRulesDataset
    ''' <summary>
    ''' Returns Me rather than a new DataSet, so edits made through the returned object are edits to
    ''' this instance and can be saved with SaveFoodRulesDataset.
    ''' </summary>
    Public Function GetFoodRulesDataset() As System.Data.DataSet
        Dim foodRuleAdpt As New FoodRulesDatasetTableAdapters.FoodRuleTableAdapter
        foodRuleAdpt.GetFoodRules(FoodRule)

        Dim FoodRuleProdAdpt As New FoodRulesDatasetTableAdapters.FoodRuleProdTableAdapter
        FoodRuleProdAdpt.GetFoodRuleProds(FoodRuleProd)

        Dim prodCategoryAdpt As New FoodRulesDatasetTableAdapters.ProductCategoryTableAdapter
        prodCategoryAdpt.GetCategories(ProductCategory)

        Dim foodRulePartProfileAdpt As New FoodRulesDatasetTableAdapters.FoodRulePartProfileTableAdapter
        foodRulePartProfileAdpt.GetFoodRulePartProfiles(FoodRulePartProfile)

        Dim partProfileAdpt As New FoodRulesDatasetTableAdapters.ParticipantProfileTableAdapter
        partProfileAdpt.GetPartProfiles(ParticipantProfile)

        Return Me
    End Function

    ''' <summary>
    ''' Fills the same five tables in the same order as GetFoodRulesDataset, for callers that need
    ''' no return value.
    ''' </summary>
    Public Sub FillFoodRulesDataset()
        Dim foodRuleAdpt As New FoodRulesDatasetTableAdapters.FoodRuleTableAdapter
        foodRuleAdpt.GetFoodRules(FoodRule)

        Dim FoodRuleProdAdpt As New FoodRulesDatasetTableAdapters.FoodRuleProdTableAdapter
        FoodRuleProdAdpt.GetFoodRuleProds(FoodRuleProd)

        Dim prodCategoryAdpt As New FoodRulesDatasetTableAdapters.ProductCategoryTableAdapter
        prodCategoryAdpt.GetCategories(ProductCategory)

        Dim foodRulePartProfileAdpt As New FoodRulesDatasetTableAdapters.FoodRulePartProfileTableAdapter
        foodRulePartProfileAdpt.GetFoodRulePartProfiles(FoodRulePartProfile)

        Dim partProfileAdpt As New FoodRulesDatasetTableAdapters.ParticipantProfileTableAdapter
        partProfileAdpt.GetPartProfiles(ParticipantProfile)

    End Sub

    Public Overridable Sub SaveFoodRulesDataset()

        Dim FoodRuleAdpt As New FoodRulesDatasetTableAdapters.FoodRuleTableAdapter
        Dim FoodRuleProdAdpt As New FoodRulesDatasetTableAdapters.FoodRuleProdTableAdapter
        Dim foodRulePartProfileAdpt As New FoodRulesDatasetTableAdapters.FoodRulePartProfileTableAdapter
        Dim partProfileAdpt As New FoodRulesDatasetTableAdapters.ParticipantProfileTableAdapter

        Dim rows() As System.Data.DataRow

        ' Deletions go first, child before parent. The product and profile link rows for a food
        ' rule are removed before the food rule itself, so no remaining row still points at a
        ' deleted parent.
        rows = FoodRulePartProfile.Select(Nothing, Nothing, Data.DataViewRowState.Deleted)
        foodRulePartProfileAdpt.Update(rows)

        rows = FoodRuleProd.Select(Nothing, Nothing, Data.DataViewRowState.Deleted)
        FoodRuleProdAdpt.Update(rows)

        rows = FoodRule.Select(Nothing, Nothing, Data.DataViewRowState.Deleted)
        FoodRuleAdpt.Update(rows)

        ' Inserts and updates run parent first, so a new food rule exists before the product and
        ' profile link rows that carry its ID in FDR_ID, and a new participant profile exists
        ' before the link rows that carry its ID in PPro_ID.
        rows = FoodRule.Select(Nothing, Nothing, Data.DataViewRowState.Added Or Data.DataViewRowState.ModifiedCurrent)
        FoodRuleAdpt.Update(rows)

        rows = FoodRuleProd.Select(Nothing, Nothing, Data.DataViewRowState.Added Or Data.DataViewRowState.ModifiedCurrent)
        FoodRuleProdAdpt.Update(rows)

        rows = ParticipantProfile.Select(Nothing, Nothing, Data.DataViewRowState.Added Or Data.DataViewRowState.ModifiedCurrent)
        partProfileAdpt.Update(rows)

        rows = FoodRulePartProfile.Select(Nothing, Nothing, Data.DataViewRowState.Added Or Data.DataViewRowState.ModifiedCurrent)
        foodRulePartProfileAdpt.Update(rows)

        ' Participant profiles are deleted only now, after their link-row deletions went out at
        ' the start and the remaining link rows were saved.
        rows = ParticipantProfile.Select(Nothing, Nothing, Data.DataViewRowState.Deleted)
        partProfileAdpt.Update(rows)

    End Sub

End Class

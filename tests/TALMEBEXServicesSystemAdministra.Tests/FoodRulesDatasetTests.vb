''' <summary>
''' Saves a food rule with one product and one participant-profile link, then checks that loading
''' brings back all five tables, including a product category put in by plain SQL. Finally it
''' deletes the rule's rows in one save.
''' </summary>
Public Class FoodRulesDatasetTests
    Public Sub New()
        Db.EnsureStarted()
    End Sub

    <Fact>
    Public Sub SavesARuleWithItsProductsAndProfilesLoadsAllFiveTablesAndDeletesThem()
        Dim category As Guid = Guid.NewGuid()
        ' The category goes in directly and is only ever read, so it must still be there after the
        ' rule and its children are deleted.
        Db.Execute(Db.Wic, "INSERT INTO ProductCategory (ID, FC_ID, Name, SubCategoryNr, CategoryNr) VALUES (@p0, @p1, 'Milk', 2, 1)", category, Guid.NewGuid())
        Dim ds As New FoodRulesDataset()
        Dim profile As FoodRulesDataset.ParticipantProfileRow = ds.ParticipantProfile.AddParticipantProfileRow(Guid.NewGuid(), "INFT", True, False, False, False, 0, 6, False, Guid.NewGuid(), "A", Db.Staff, DateTime.Now, Db.Staff, DateTime.Now)
        ' The 3.12345 here is checked after reloading, so all five of its decimal places must
        ' survive the round trip.
        Dim rule As FoodRulesDataset.FoodRuleRow = ds.FoodRule.AddFoodRuleRow(Guid.NewGuid(), "Infant formula", 9.5D, 6.25D, 3.12345D, "A", Db.Staff, DateTime.Now, Db.Staff, DateTime.Now)
        ' The product and the profile link both take the rule row as their parent, so they carry
        ' its ID.
        Dim product As Guid = ds.FoodRuleProd.AddFoodRuleProdRow(Guid.NewGuid(), rule, Guid.NewGuid(), 1.5D, Db.Staff, DateTime.Now).ID
        Dim link As Guid = ds.FoodRulePartProfile.AddFoodRulePartProfileRow(Guid.NewGuid(), rule, profile, "A", Db.Staff, DateTime.Now).ID
        ds.SaveFoodRulesDataset()
        ds.AcceptChanges()

        Dim loaded As New FoodRulesDataset()
        Assert.Same(loaded, loaded.GetFoodRulesDataset())
        Assert.Equal(3.12345D, loaded.FoodRule.FindByID(rule.ID).Partial1ConstraintNr)
        Assert.Equal(rule.ID, loaded.FoodRuleProd.FindByID(product).FDR_ID)
        Assert.Equal(profile.ID, loaded.FoodRulePartProfile.FindByID(link).PPro_ID)
        Assert.Equal("INFT", loaded.ParticipantProfile.FindByID(profile.ID).ParticipantTypeCd)
        Assert.Equal("Milk", loaded.ProductCategory.FindByID(category).Name)

        Dim ruleId As Guid = rule.ID
        ' The children are deleted in the dataset first, then the rule and the profile; a single
        ' save carries all four deletes.
        ds.FoodRulePartProfile.FindByID(link).Delete()
        ds.FoodRuleProd.FindByID(product).Delete()
        rule.Delete()
        profile.Delete()
        ds.SaveFoodRulesDataset()

        Dim filled As New FoodRulesDataset()
        filled.FillFoodRulesDataset()
        Assert.Null(filled.FoodRule.FindByID(ruleId))
        Assert.Null(filled.FoodRuleProd.FindByID(product))
        Assert.Null(filled.FoodRulePartProfile.FindByID(link))
        Assert.NotNull(filled.ProductCategory.FindByID(category))
    End Sub
End Class

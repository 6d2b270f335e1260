''' <summary>
''' Checks that each label table turns one id into its own language, that all four tables hold the
''' same ids, and that the German message table nested in Localize can be read.
''' </summary>
Public Class LabelTests
    <Fact>
    Public Sub EachTableGivesItsLabel()
        Assert.Equal("Island Paradise", English.Localize("Island Paradise"))
        Assert.Equal("Île de Rêve", French.Localize("Island Paradise"))
        Assert.Equal("Inselparadies", German.Localize("Island Paradise"))
        Assert.Equal("天堂岛", Chinese.Localize("Island Paradise"))
    End Sub

    <Fact>
    Public Sub AllTablesHoldTheSameIds()
        ' xunit compares the key collections element by element, so the same ids in a different
        ' order would fail.
        Assert.Equal(English.Localize.Keys, French.Localize.Keys)
        Assert.Equal(English.Localize.Keys, German.Localize.Keys)
        Assert.Equal(English.Localize.Keys, Chinese.Localize.Keys)
    End Sub

    <Fact>
    Public Sub NestedGermanMessageTableLoads()
        ' Both the nested class and its field are Protected Friend, so reflection needs NonPublic,
        ' and GetValue takes Nothing because the field is Shared.
        Dim table = GetType(Localize).GetNestedType("German", Reflection.BindingFlags.NonPublic).GetField("Localize", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        Assert.Equal("Attention", table.GetValue(Nothing)("Attention"))
    End Sub
End Class

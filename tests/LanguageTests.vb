' The module's fields are shared state, so all its tests stay in this one class and run in turn.
Public Class LanguageTests

    <Fact>
    Public Sub Francais_fills_the_texts_in_French()
        Francais()
        Assert.Equal("Fichier", Menu_File)
        Assert.Equal("Nouvelle Partie", Menu_New)
        Assert.StartsWith("Ce logiciel de Sudoku est Créé par Welmevel-games", About_text)
    End Sub

    <Fact>
    Public Sub English_replaces_the_French_texts()
        ' Francais runs first so the asserts prove English overwrites the French texts, not that
        ' they were English already.
        Francais()
        English()
        Assert.Equal("File", Menu_File)
        Assert.Equal("New game", Menu_New)
        Assert.StartsWith("This Sudoku software is Created by Welmevel-games", About_text)
    End Sub

    <Fact>
    Public Sub Both_languages_assign_the_same_fields_and_links()
        ' Each call clears the fields, runs one routine and lists the String fields it left set,
        ' so equal arrays mean both routines assign the same fields.
        Assert.Equal(AssignedBy(AddressOf Francais), AssignedBy(AddressOf English))

        Francais()
        Dim french = Donation_link
        English()
        ' The links must differ, yet they must match once the item_name parameter is removed.
        Assert.NotEqual(french, Donation_link)
        Assert.Equal(WithoutItemName(french), WithoutItemName(Donation_link))
    End Sub

    Private Shared Function AssignedBy(fill As Action) As String()
        Dim fields = GetType(language).GetFields(BindingFlags.Public Or BindingFlags.Static).
            Where(Function(f) f.FieldType Is GetType(String)).ToArray()
        For Each field In fields
            ' Clearing every field to Nothing first means a field counts only if fill itself
            ' assigns it.
            field.SetValue(Nothing, Nothing)
        Next
        fill()
        Return fields.Where(Function(f) f.GetValue(Nothing) IsNot Nothing).Select(Function(f) f.Name).ToArray()
    End Function

    Private Shared Function WithoutItemName(link As String) As String
        ' For example, "a=1&item_name=Don&b=2" splits into three parts, drops the middle one and
        ' joins back to "a=1&b=2".
        Return String.Join("&", link.Split("&"c).Where(Function(part) Not part.StartsWith("item_name=")))
    End Function

End Class

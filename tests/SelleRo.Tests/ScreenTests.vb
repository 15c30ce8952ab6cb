''' <summary>
''' Drives each of the six item screens as a user would and checks the /MAKEITEM text that Get Code
''' writes to the screen's text box. Each test runs inside Start, which launches the program and
''' hands over the menu, and Open clicks a menu button and returns the one visible form. Pick
''' selects each item from whichever shown list holds it, so a name can be picked only while its
''' list is visible. Armor screens give six lines, built here by ArmorLines, and the other screens
''' give one.
''' </summary>
Public Class ScreenTests

    ''' <summary>
    ''' The six lines of an armor set, one a piece: the prefix, then head, the piece and tail.
    ''' </summary>
    Private Shared Function ArmorLines(ByVal head As String, ByVal tail As String) As String
        ' For ArmorLines("CH_03_", "_B_RARE 7") the first line is "/MAKEITEM ITEM_CH_03_HA_B_RARE
        ' 7" and the last is "/MAKEITEM ITEM_CH_03_AA_B_RARE 7", joined by CRLF with no break
        ' after the last.
        Return String.Join(vbCrLf, {"HA", "SA", "BA", "LA", "FA", "AA"}.Select(Function(piece) "/MAKEITEM ITEM_" & head & piece & tail))
    End Function

    <Fact>
    Public Sub ArmorsGivesALineForEachPiece()
        Start(Sub(menu)
                  Dim screen = Open(menu, "Armors")
                  ' Male light armor gives "EU_M_LIGHT_", Degree3 gives "03", Seal Of Moon gives
                  ' "_B_RARE" and "+7" gives the level 7.
                  Pick(screen, "Male Light Armor", "Degree3", "Seal Of Moon", "+7")
                  Assert.Equal(ArmorLines("EU_M_LIGHT_03_", "_B_RARE 7"), GetCode(screen))
                  ' China shows its own item list with nothing picked in it, so the item part
                  ' drops out, while degree, seal and level carry over.
                  Click(screen, "China")
                  Assert.Equal(ArmorLines("CH_03_", "_B_RARE 7"), GetCode(screen))
                  Pick(screen, "Female Armor", "Degree11", "Seal Of Nova", "+255")
                  Assert.Equal(ArmorLines("CH_W_HEAVY_11_", "_A_RARE 255"), GetCode(screen))
                  ' Going back to Degree3 shows the first seal list again, where Seal Of Moon is
                  ' still picked, so "_B_RARE" returns and the level stays 255.
                  Pick(screen, "Degree3")
                  Assert.Equal(ArmorLines("CH_W_HEAVY_03_", "_B_RARE 255"), GetCode(screen))
              End Sub)
    End Sub

    <Fact>
    Public Sub WeaponsGivesOneLine()
        Start(Sub(menu)
                  Dim screen = Open(menu, "Weapons")
                  Pick(screen, "OneHanded", "Degree1", "Normal", "+3")
                  Assert.Equal("/MAKEITEM ITEM_EU_SWORD_01_A 3", GetCode(screen))
                  Pick(screen, "Dagger", "Degree3", "Seal Of Moon", "+5")
                  Assert.Equal("/MAKEITEM ITEM_EU_DAGGER_03_B_RARE 5", GetCode(screen))
                  Click(screen, "China")
                  Pick(screen, "Glavie", "Degree11", "Seal Of Nova", "+12")
                  Assert.Equal("/MAKEITEM ITEM_CH_TBLADE_11_A_RARE 12", GetCode(screen))
              End Sub)
    End Sub

    <Fact>
    Public Sub AccessoryGivesOneLineAndABreak()
        Start(Sub(menu)
                  Dim screen = Open(menu, "Accessory")
                  Pick(screen, "Eu Earring", "Degree3", "Seal Of Moon", "+5")
                  ' Unlike the other screens, Accessory ends its line with a CRLF.
                  Assert.Equal("/MAKEITEM ITEM_EU_EARRING_03_B_RARE 5" & vbCrLf, GetCode(screen))
                  Pick(screen, "Degree11")
                  Click(screen, "China")
                  ' Degree11 swaps in a seal list with nothing picked, and China swaps in an item
                  ' list with nothing picked, so only "CH_11_" and the level remain.
                  Assert.Equal("/MAKEITEM ITEM_CH_11_ 5" & vbCrLf, GetCode(screen))
              End Sub)
    End Sub

    <Fact>
    Public Sub LegendaryWeaponsGivesOneLine()
        Start(Sub(menu)
                  Dim screen = Open(menu, "Legendary Weapons")
                  Pick(screen, "Dagger", "Type A", "Seal Of Nova", "+5")
                  Assert.Equal("/MAKEITEM ITEM_EU_DAGGER_11_SET_A_RARE 5", GetCode(screen))
                  Click(screen, "China")
                  Assert.Equal("/MAKEITEM ITEM_CH_11_SET_A_RARE 5", GetCode(screen))
                  Pick(screen, "Bow", "Type B", "Normal", "+1")
                  ' Normal adds no seal text, so the Type B line ends at "SET_B".
                  Assert.Equal("/MAKEITEM ITEM_CH_BOW_11_SET_B 1", GetCode(screen))
              End Sub)
    End Sub

    <Fact>
    Public Sub LegendaryArmorsGivesALineForEachPiece()
        Start(Sub(menu)
                  Dim screen = Open(menu, "Legendary Armors")
                  Pick(screen, "Male Light Armor", "Type A", "Normal", "+5")
                  Assert.Equal(ArmorLines("EU_M_LIGHT_11_", "_SET_A 5"), GetCode(screen))
                  ' Seal Of Nova lands in the Type B seal list, and Type A's own list still has
                  ' Normal picked, so the lines match the ones before.
                  Pick(screen, "Type B", "Seal Of Nova", "Type A")
                  Assert.Equal(ArmorLines("EU_M_LIGHT_11_", "_SET_A 5"), GetCode(screen))
              End Sub)
    End Sub

    <Fact>
    Public Sub LegendaryAccessoriesGivesOneLine()
        Start(Sub(menu)
                  Dim screen = Open(menu, "Legendary Accessories")
                  Pick(screen, "Ring", "Type A", "Seal Of Nova", "+5")
                  Assert.Equal("/MAKEITEM ITEM_EU_RING_11_SET_A_RARE 5", GetCode(screen))
                  ' Type B shows a seal list where nothing is picked, so "_RARE" drops out.
                  Pick(screen, "Type B")
                  Assert.Equal("/MAKEITEM ITEM_EU_RING_11_SET_B 5", GetCode(screen))
              End Sub)
    End Sub

    ''' <summary>
    ''' Euro is set from the start; China and Euro each show their own item list and prefix. Parts
    ''' not picked yet are left out of the lines.
    ''' </summary>
    <Theory>
    <InlineData("Armors")>
    <InlineData("Weapons")>
    <InlineData("Accessory")>
    <InlineData("Legendary Weapons")>
    <InlineData("Legendary Armors")>
    <InlineData("Legendary Accessories")>
    Public Sub RegionSwapsTheItemListAndPrefix(ByVal name As String)
        Start(Sub(menu)
                  Dim screen = Open(menu, name)
                  Dim euroLists = ShownLists(screen)
                  Dim euroCode = GetCode(screen)
                  ' With nothing picked, each line is just the Euro prefix, and RemoveEmptyEntries
                  ' drops the empty entry after Accessory's closing break.
                  Assert.All(euroCode.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries), Sub(line) Assert.Equal("/MAKEITEM ITEM_EU_", line))
                  Click(screen, "China")
                  AssertSwapped(euroLists, ShownLists(screen))
                  Assert.Equal(euroCode.Replace("EU_", "CH_"), GetCode(screen))
                  Click(screen, "Euro")
                  Assert.Equal(euroLists, ShownLists(screen))
                  Assert.Equal(euroCode, GetCode(screen))
              End Sub)
    End Sub

    ''' <summary>
    ''' The top degree, or Type B, shows another seal list in place of the first; any other pick
    ''' brings the first back.
    ''' </summary>
    <Theory>
    <InlineData("Armors", "Degree1", "Degree11")>
    <InlineData("Weapons", "Degree10", "Degree11")>
    <InlineData("Accessory", "Degree1", "Degree11")>
    <InlineData("Legendary Weapons", "Type A", "Type B")>
    <InlineData("Legendary Armors", "Type A", "Type B")>
    <InlineData("Legendary Accessories", "Type A", "Type B")>
    Public Sub TopDegreeOrTypeBSwapsTheSealList(ByVal name As String, ByVal other As String, ByVal swap As String)
        Start(Sub(menu)
                  Dim screen = Open(menu, name)
                  Pick(screen, other)
                  Dim otherLists = ShownLists(screen)
                  Pick(screen, swap)
                  ' The same number of lists is shown under different names, so one seal list has
                  ' replaced the other.
                  AssertSwapped(otherLists, ShownLists(screen))
                  Pick(screen, other)
                  Assert.Equal(otherLists, ShownLists(screen))
              End Sub)
    End Sub

    ''' <summary>
    ''' "+255" is the one level that is not its index plus one. Back hides the screen, so the
    ''' menu's next click shows it with its picks.
    ''' </summary>
    <Theory>
    <InlineData("Armors")>
    <InlineData("Weapons")>
    <InlineData("Accessory")>
    <InlineData("Legendary Weapons")>
    <InlineData("Legendary Armors")>
    <InlineData("Legendary Accessories")>
    Public Sub Plus255StaysPickedAfterBack(ByVal name As String)
        Start(Sub(menu)
                  Dim screen = Open(menu, name)
                  Pick(screen, "+255")
                  Click(screen, "Back")
                  ' The screen is the same instance, not a new form, because the menu shows the
                  ' default instance that Back hid.
                  Assert.Same(screen, Open(menu, name))
                  ' Only the level was picked, so each line is the prefix followed by " 255".
                  Assert.All(GetCode(screen).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries), Sub(line) Assert.Equal("/MAKEITEM ITEM_EU_ 255", line))
              End Sub)
    End Sub
End Class

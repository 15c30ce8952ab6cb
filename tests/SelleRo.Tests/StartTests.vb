''' <summary>
''' Starts the program and checks that it opens on the menu, that each menu button shows its screen
''' type with a background image, and that Back returns to the menu.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartsAtTheMenuWhoseButtonsOpenEachScreenAndBackReturnsToIt()
        Start(Sub(menu)
                  Assert.IsType(Of SelleRo.Form1)(menu)
                  ' Button texts and form types are paired by index, in the menu's button order.
                  Dim screens = {"Armors", "Weapons", "Accessory", "Legendary Weapons", "Legendary Armors", "Legendary Accessories"}
                  Dim types = {GetType(SelleRo.Form2), GetType(SelleRo.Form3), GetType(SelleRo.Form6), GetType(SelleRo.Form10), GetType(SelleRo.Form13), GetType(SelleRo.Form15)}
                  For i = 0 To 5
                      Dim screen = Open(menu, screens(i))
                      Assert.IsType(types(i), screen)
                      Assert.NotNull(screen.BackgroundImage)
                      Click(screen, "Back")
                      Assert.True(menu.Visible)
                      Assert.False(screen.Visible)
                  Next
              End Sub)
    End Sub
End Class

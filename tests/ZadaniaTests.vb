Public Class StartTests
    <Fact>
    Sub Start_LoadsShippedSettingsAndCaptions()
        UI(Sub()
               Dim d = Start()
               Assert.Equal("Konfiguracja", d.SSTab1.Text)
               Assert.Equal("200.0", d.Text4_1.Text)
           End Sub)
    End Sub
End Class

''' <summary>
''' Checks the board's start button, Button14. With either theme name in ComboBox1, it hides Panel1
''' and gives all 36 tiles a background image. With no theme, it hides the panel but leaves every
''' tile bare. Each case uses a freshly shown form that Using disposes.
''' </summary>
Public Class Form2Tests

    Private Function Tiles(board As Form2) As List(Of Control)
        ' StartsWith is case-sensitive, so controls named Button or Panel are not counted as
        ' tiles.
        Return board.Controls.Cast(Of Control)().Where(Function(c) c.Name.StartsWith("b")).ToList()
    End Function

    <Test>
    Public Sub StartWithThemePutsThePictureOnAll36Tiles()
        For Each theme In {"Bamsetema", "Juletema"}
            Using board As New Form2()
                board.Show()
                board.ComboBox1.Text = theme
                board.Button14.PerformClick()
                Assert.That(board.Panel1.Visible, [Is].False)
                Assert.That(Tiles(board).Count, [Is].EqualTo(36))
                Assert.That(Tiles(board).All(Function(t) t.BackgroundImage IsNot Nothing), theme)
            End Using
        Next
    End Sub

    <Test>
    Public Sub StartWithNoThemeHidesThePanelAndLeavesTheTiles()
        Using board As New Form2()
            board.Show()
            board.Button14.PerformClick()
            Assert.That(board.Panel1.Visible, [Is].False)
            Assert.That(Tiles(board).All(Function(t) t.BackgroundImage Is Nothing))
        End Using
    End Sub
End Class

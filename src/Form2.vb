''' <summary>
''' A board of 36 tiles, b1 to b36, gets its look from a settings panel. The user picks a theme name
''' in ComboBox1 and then clicks Button14. Button14 hides Panel1 and gives every tile the background
''' image for that theme. The theme has to be chosen before the click, because the handler reads the
''' combo box text only at that moment and keeps no theme state of its own.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Handles a click on tile b1.
    ''' </summary>
    Private Sub b1_Click(sender As System.Object, e As System.EventArgs) Handles b1.Click

    End Sub

    Private Sub b9_Click(sender As System.Object, e As System.EventArgs) Handles b9.Click

    End Sub

    ''' <summary>
    ''' Applies the chosen theme and closes the settings panel in one step. Panel1 is hidden on
    ''' every click, even when the combo text matches no theme name; in that case the tiles keep
    ''' whatever background image they already had.
    ''' </summary>
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Panel1.Visible = False

        ' The test compares the combo box's Text property, not its selected index, so whatever
        ' text the box shows must equal the theme name exactly. "Bamsetema" maps to the baggrund1
        ' resource image.
        If ComboBox1.Text = "Bamsetema" Then
            ' Every one of the 36 tiles gets the same image, so all tiles look identical after
            ' this block. Adding or renaming a tile means editing this list and the Juletema list
            ' below, or that tile will miss the theme.
            b1.BackgroundImage = My.Resources.baggrund1
            b2.BackgroundImage = My.Resources.baggrund1
            b3.BackgroundImage = My.Resources.baggrund1
            b4.BackgroundImage = My.Resources.baggrund1
            b5.BackgroundImage = My.Resources.baggrund1
            b6.BackgroundImage = My.Resources.baggrund1
            b7.BackgroundImage = My.Resources.baggrund1
            b8.BackgroundImage = My.Resources.baggrund1
            b9.BackgroundImage = My.Resources.baggrund1
            b10.BackgroundImage = My.Resources.baggrund1
            b11.BackgroundImage = My.Resources.baggrund1
            b12.BackgroundImage = My.Resources.baggrund1
            b13.BackgroundImage = My.Resources.baggrund1
            b14.BackgroundImage = My.Resources.baggrund1
            b15.BackgroundImage = My.Resources.baggrund1
            b16.BackgroundImage = My.Resources.baggrund1
            b17.BackgroundImage = My.Resources.baggrund1
            b18.BackgroundImage = My.Resources.baggrund1
            b19.BackgroundImage = My.Resources.baggrund1
            b20.BackgroundImage = My.Resources.baggrund1
            b21.BackgroundImage = My.Resources.baggrund1
            b22.BackgroundImage = My.Resources.baggrund1
            b23.BackgroundImage = My.Resources.baggrund1
            b24.BackgroundImage = My.Resources.baggrund1
            b25.BackgroundImage = My.Resources.baggrund1
            b26.BackgroundImage = My.Resources.baggrund1
            b27.BackgroundImage = My.Resources.baggrund1
            b28.BackgroundImage = My.Resources.baggrund1
            b29.BackgroundImage = My.Resources.baggrund1
            b30.BackgroundImage = My.Resources.baggrund1
            b31.BackgroundImage = My.Resources.baggrund1
            b32.BackgroundImage = My.Resources.baggrund1
            b33.BackgroundImage = My.Resources.baggrund1
            b34.BackgroundImage = My.Resources.baggrund1
            b35.BackgroundImage = My.Resources.baggrund1
            b36.BackgroundImage = My.Resources.baggrund1
        End If
        ' This is a separate If rather than an ElseIf. One text value cannot equal both names, so
        ' at most one of the two blocks runs. For example, the text "Juletema" fails the first
        ' test, passes this one, and sets all 36 tiles to the juletræ1 resource image.
        If ComboBox1.Text = "Juletema" Then
            b1.BackgroundImage = My.Resources.juletræ1
            b2.BackgroundImage = My.Resources.juletræ1
            b3.BackgroundImage = My.Resources.juletræ1
            b4.BackgroundImage = My.Resources.juletræ1
            b5.BackgroundImage = My.Resources.juletræ1
            b6.BackgroundImage = My.Resources.juletræ1
            b7.BackgroundImage = My.Resources.juletræ1
            b8.BackgroundImage = My.Resources.juletræ1
            b9.BackgroundImage = My.Resources.juletræ1
            b10.BackgroundImage = My.Resources.juletræ1
            b11.BackgroundImage = My.Resources.juletræ1
            b12.BackgroundImage = My.Resources.juletræ1
            b13.BackgroundImage = My.Resources.juletræ1
            b14.BackgroundImage = My.Resources.juletræ1
            b15.BackgroundImage = My.Resources.juletræ1
            b16.BackgroundImage = My.Resources.juletræ1
            b17.BackgroundImage = My.Resources.juletræ1
            b18.BackgroundImage = My.Resources.juletræ1
            b19.BackgroundImage = My.Resources.juletræ1
            b20.BackgroundImage = My.Resources.juletræ1
            b21.BackgroundImage = My.Resources.juletræ1
            b22.BackgroundImage = My.Resources.juletræ1
            b23.BackgroundImage = My.Resources.juletræ1
            b24.BackgroundImage = My.Resources.juletræ1
            b25.BackgroundImage = My.Resources.juletræ1
            b26.BackgroundImage = My.Resources.juletræ1
            b27.BackgroundImage = My.Resources.juletræ1
            b28.BackgroundImage = My.Resources.juletræ1
            b29.BackgroundImage = My.Resources.juletræ1
            b30.BackgroundImage = My.Resources.juletræ1
            b31.BackgroundImage = My.Resources.juletræ1
            b32.BackgroundImage = My.Resources.juletræ1
            b33.BackgroundImage = My.Resources.juletræ1
            b34.BackgroundImage = My.Resources.juletræ1
            b35.BackgroundImage = My.Resources.juletræ1
            b36.BackgroundImage = My.Resources.juletræ1
        End If
        If ComboBox1.Text = "Jultema" Then

        End If

    End Sub
End Class

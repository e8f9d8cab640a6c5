''' <summary>
''' Drives the real Form1 as a user does: the lists through SelectedIndex, the menu through
''' PerformClick. Every test opens its own window; all of them stay in this one class so that
''' xunit runs them one after another on the X display.
''' </summary>
Public Class Form1Tests

    Private Shared Function Open() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Private Shared Function Combo(ByVal form As Form1, ByVal number As Integer) As ComboBox
        Return CType(form.Controls("ComboBox" & number), ComboBox)
    End Function

    ''' <summary>Picks an item of a list and returns what TextBox1 shows then.</summary>
    Private Shared Function Pick(ByVal form As Form1, ByVal number As Integer, ByVal index As Integer) As String
        Combo(form, number).SelectedIndex = index
        Return form.Controls("TextBox1").Text
    End Function

    <Fact>
    Public Sub StartBuildsTheWindowFromItsResources()
        Using form As Form1 = Open()
            Assert.Equal("Errorer 1.2", form.Text)
            Assert.Equal("О программе", form.Menu.MenuItems(0).Text)
            Assert.Equal("Выход", form.Menu.MenuItems(1).Text)
            Assert.Equal(49, Combo(form, 1).Items.Count)
            Assert.Equal(12, Combo(form, 2).Items.Count)
            Assert.Equal(154, Combo(form, 3).Items.Count)
            For Each control As Control In form.Controls
                Assert.True(control.Visible AndAlso control.Enabled, control.Name)
                Assert.True(form.ClientRectangle.Contains(control.Bounds), control.Name & " is cut off")
                For Each other As Control In form.Controls
                    Assert.False(other IsNot control AndAlso other.Bounds.IntersectsWith(control.Bounds), control.Name & " overlaps " & other.Name)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim form As Form1 = Open()
        Dim closed As Boolean = False
        AddHandler form.FormClosed, Sub() closed = True
        form.Menu.MenuItems(1).PerformClick()
        Assert.True(closed)
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutOpensAnotherWindowOnEachClick()
        Using form As Form1 = Open()
            form.Menu.MenuItems(0).PerformClick()
            form.Menu.MenuItems(0).PerformClick()
            Dim abouts As List(Of Form2) = Application.OpenForms.OfType(Of Form2)().ToList()
            Try
                Assert.Equal(2, abouts.Count)
                For Each about As Form2 In abouts
                    Assert.True(about.Visible)
                    Assert.Contains("Errorer 1.2", about.Controls("Label1").Text)
                Next
                Assert.True(form.Visible)
            Finally
                abouts.ForEach(Sub(about) about.Close())
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The three list jobs: stop codes, registry tips and dial-up errors, whose explanation starts
    ''' with its code.
    ''' </summary>
    <Theory>
    <InlineData(1, 0, "Это внутренняя ошибка ядра (kernel).")>
    <InlineData(2, 0, "На некоторых современных клавиатурах")>
    <InlineData(3, 153, "780 Произошла внутренняя ошибка.")>
    Public Sub PickedItemShowsItsExplanation(ByVal number As Integer, ByVal index As Integer, ByVal expected As String)
        Using form As Form1 = Open()
            Assert.StartsWith(expected, Pick(form, number, index))
        End Using
    End Sub

    ''' <summary>
    ''' An item whose string is not exactly a Case label (a lost space, a mistyped code) picks
    ''' nothing and leaves TextBox1 as it was.
    ''' </summary>
    <Fact>
    Public Sub EveryItemOfEveryListIsALabelOfItsHandler()
        Using form As Form1 = Open()
            For number As Integer = 1 To 3
                For index As Integer = 0 To Combo(form, number).Items.Count - 1
                    form.Controls("TextBox1").Text = ""
                    Assert.True(Pick(form, number, index) <> "", Combo(form, number).Items(index).ToString())
                Next
            Next
        End Using
    End Sub

End Class

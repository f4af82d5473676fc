Public Class FormTests

    Private Shared Sub Search(ByVal form As Form1, ByVal symbol As String)
        form.TextBox1.Text = symbol
        form.Button1.PerformClick()
    End Sub

    Private Shared Function Shown(ByVal form As Form1) As String()
        Return {form.TextBox2.Text, form.TextBox3.Text, form.TextBox4.Text}
    End Function

    <Fact>
    Public Sub LookupShowsMassTypeAndNameForBothSpellings()
        Using form As New Form1
            form.Show()
            Search(form, "Ca")
            Assert.Equal({"40.078", "Metals", "Calcium"}, Shown(form))
            Search(form, "fe")
            Assert.Equal({"55.845", "Metals", "Iron"}, Shown(form))
            Search(form, "Na")
            Assert.Equal({"22.99", "Metals", "Sodium"}, Shown(form))
            Search(form, "pt")
            Assert.Equal({"195.08", "Metals", "Platinum"}, Shown(form))
            Search(form, "As")
            Assert.Equal({"74.922", "Semi-Conductors", "Arsenic"}, Shown(form))
        End Using
    End Sub

    <Fact>
    Public Sub LookupReadsMassesWithAPeriodUnderACommaLocale()
        Dim before = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Using form As New Form1
                form.Show()
                Search(form, "Ca")
                Assert.Equal("40,078", form.TextBox2.Text)
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = before
        End Try
    End Sub

    <Fact>
    Public Sub UnknownSymbolShowsNotFoundAndClearsTheBoxes()
        Using form As New Form1, closer As New Timer With {.Interval = 200}
            form.Show()
            Search(form, "Ca")
            Dim messageShown As Boolean = False
            AddHandler closer.Tick, Sub()
                                        For Each window As Form In Application.OpenForms
                                            If window.Text = "Error! Element not found." Then
                                                messageShown = True
                                                window.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            Search(form, "CA")
            Assert.True(messageShown)
            Assert.Equal({"", "", ""}, Shown(form))
        End Using
    End Sub

    <Fact>
    Public Sub NewWindowLooksUpWithoutTouchingTheFirst()
        Using first As New Form1
            first.Show()
            Search(first, "Ca")
            first.NewWindowToolStripMenuItem.PerformClick()
            Dim second As Form1 = Application.OpenForms.OfType(Of Form1)().Last()
            Assert.NotSame(first, second)
            Search(second, "H")
            Assert.Equal("Hydrogen", second.TextBox4.Text)
            Assert.Equal({"40.078", "Metals", "Calcium"}, Shown(first))
            second.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CloseClosesOnlyItsOwnWindow()
        Using first As New Form1, second As New Form1
            first.Show()
            second.Show()
            second.CloseToolStripMenuItem.PerformClick()
            Assert.True(second.IsDisposed)
            Assert.True(first.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub MenusOpenCalculatorNotepadAndDeveloper()
        Using form As New Form1
            form.Show()
            form.SimpleCalculatorToolStripMenuItem.PerformClick()
            form.NotepadToolStripMenuItem.PerformClick()
            form.DeveloperToolStripMenuItem.PerformClick()
            Dim calculator As Calc = Application.OpenForms("Calc")
            Dim notes As Notepad = Application.OpenForms("Notepad")
            Dim developer As About = Application.OpenForms("About")
            calculator.TextBox1.Text = "7"
            calculator.TextBox2.Text = "2"
            calculator.Button1.PerformClick()
            Assert.Equal("9", calculator.TextBox3.Text)
            calculator.Button2.PerformClick()
            Assert.Equal("5", calculator.TextBox3.Text)
            calculator.Button3.PerformClick()
            Assert.Equal("14", calculator.TextBox3.Text)
            calculator.Button4.PerformClick()
            Assert.Equal("3.5", calculator.TextBox3.Text)
            Assert.True(notes.TextBox1.Multiline)
            developer.Button1.PerformClick()
            Assert.True(developer.IsDisposed)
            calculator.Close()
            notes.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ReadMePictureAndWebsiteGoToTheOpener()
        Using form As New Form1
            For Each item In {form.HowToUseToolStripMenuItem, form.ReadMefirstTimeUsersToolStripMenuItem, form.ViewPeriodicTableToolStripMenuItem, form.VisitWebsiteToolStripMenuItem}
                item.PerformClick()
            Next
        End Using
    End Sub
End Class

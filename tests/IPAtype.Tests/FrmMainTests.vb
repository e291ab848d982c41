''' <summary>
''' Drives the IPA chart window as a user would: the window comes from My.Forms, as the program's
''' start creates it, is shown, and each button gets focus before it is clicked, so the editor's
''' LostFocus runs first just as it does for a mouse click.
''' </summary>
Public Class FrmMainTests

    ''' <summary>
    ''' Shows the default instance that My.Forms holds. Each test disposes it with Using, and
    ''' My.Forms then builds a new window on the next access, so every test starts from a fresh
    ''' editor; DoEvents lets queued messages from showing run before the controls are touched.
    ''' </summary>
    Private Shared Function ShownForm() As IPAtype.frmMain
        Dim form As IPAtype.frmMain = IPAtype.My.MyProject.Forms.frmMain
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Sub ClickAll(ByVal ParamArray buttons As Button())
        For Each button As Button In buttons
            button.Focus()
            button.PerformClick()
        Next
    End Sub

    ''' <summary>Puts the editor's cursor at start, with length characters selected.</summary>
    Private Shared Sub PlaceCursor(ByVal form As IPAtype.frmMain, ByVal start As Integer, ByVal length As Integer)
        ' The selection is set while the editor has focus, so it is the one in force when a button
        ' later takes focus and the editor's LostFocus runs.
        form.txtTextBuffer.Focus()
        form.txtTextBuffer.Select(start, length)
    End Sub

    <Fact>
    Public Sub MainWindowShowsTheChartAndTheVowelPicture()
        Using form As IPAtype.frmMain = ShownForm()
            Assert.Equal("IPAtype", form.Text)
            Assert.True(form.btnUnvoicedBilabialPlosive.Visible)
            Assert.True(form.btnCloseFrontUnroundedVowel.Visible)
            Assert.True(form.PictureBox1.Visible)
            ' A non-null Image shows the vowel picture was loaded, not just an empty box laid out.
            Assert.NotNull(form.PictureBox1.Image)
        End Using
    End Sub

    <Fact>
    Public Sub SymbolsGoInOneAfterAnother()
        Using form As IPAtype.frmMain = ShownForm()
            ClickAll(form.btnBracketSqOpen, form.btnUnvoicedBilabialPlosive, form.btnOpenFrontUnroundedVowel,
                     form.btnUnvoicedAlveolarPlosive, form.btnBracketSqClose)
            Assert.Equal("[pat]", form.txtTextBuffer.Text)
            ClickAll(form.btnExtraLowDiacritic, form.btnBilabialEjective, form.btnFallingSymbol, form.btnBracketSlash)
            ' The symbols are appended in click order: U+030F, then p and ʼ, then ˥˩, then the
            ' slash, all after "[pat]".
            Assert.Equal("[pat]" & ChrW(&H30F) & "pʼ˥˩/", form.txtTextBuffer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SymbolGoesInAtTheEditorsCursor()
        Using form As IPAtype.frmMain = ShownForm()
            form.txtTextBuffer.Text = "kt"
            ' Position 1 lies between k and t; getting "kabt" rather than "kbat" shows the
            ' insertion point moves past each inserted symbol.
            PlaceCursor(form, 1, 0)
            ClickAll(form.btnOpenFrontUnroundedVowel, form.btnVoicedBilabialPlosive)
            Assert.Equal("kabt", form.txtTextBuffer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SymbolReplacesTheSelection()
        Using form As IPAtype.frmMain = ShownForm()
            form.txtTextBuffer.Text = "kat"
            ' The selection covers the "a", so the first symbol replaces it and the second lands
            ' after it, giving "kost".
            PlaceCursor(form, 1, 1)
            ClickAll(form.btnCloseMidBackRoundedVowel, form.btnUnvoicedAlveolarFricative)
            Assert.Equal("kost", form.txtTextBuffer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheEditorAndStartsAgain()
        Using form As IPAtype.frmMain = ShownForm()
            ClickAll(form.btnUnvoicedBilabialPlosive, form.btnOpenFrontUnroundedVowel, form.btnClear)
            Assert.Equal("", form.txtTextBuffer.Text)
            ClickAll(form.btnUnvoicedAlveolarPlosive)
            ' After Clear, the next symbol starts the text anew, so only "t" remains.
            Assert.Equal("t", form.txtTextBuffer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopyPutsTheTextOnTheClipboard()
        Using form As IPAtype.frmMain = ShownForm()
            ClickAll(form.btnBracketSqOpen, form.btnVoicedDentalFricative, form.btnBracketSqClose, form.btnCopy)
            Assert.Equal("[ð]", Clipboard.GetText())
            ClickAll(form.btnClear, form.btnCopy)
            ' Copy with an empty editor leaves the clipboard holding the earlier "[ð]".
            Assert.Equal("[ð]", Clipboard.GetText())
        End Using
    End Sub

End Class

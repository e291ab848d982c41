' Lets the user build a phonetic transcription in the txtTextBuffer text box by clicking symbol
' buttons, and then clear or copy the result. Each symbol button's Click handler passes its sender
' to mthInsertText, which uses that button's own caption as the text to insert, so a button's
' symbol is set by its caption rather than by code. The form-level caretPos carries the insertion
' point between clicks. txtTextBuffer_LostFocus records it when a button takes focus,
' mthInsertText advances it after each insertion, and btnClear_Click resets it to zero. Clicks
' arrive while the text box is unfocused, so caretPos, not the box's own caret, decides where text
' goes.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '   ======================================================================
    '   --- INSERTION BUTTONS FOR THE TRANSCRIPTION EDITOR
    '   ======================================================================

#Region "IPA Consonant Controls"

    'International Phonetic Alphabet Consonant Tab
    Private Sub mthInsertText(ByVal sender As Object, ByVal e As System.EventArgs)

        ' This is the shared insertion routine for the symbol buttons: sender must be the clicked
        ' control, and e is not read. If the box has a selection, the text replaces it; otherwise
        ' the text goes in at caretPos. Either way caretPos ends just past the inserted text, so
        ' consecutive clicks build a sequence from left to right. Example: the text is "abc" and
        ' the caret is after "a" when focus leaves, so caretPos is 1. A button whose trimmed
        ' caption is "p" gives "apbc" and caretPos 2, and a second click gives "appbc" and
        ' caretPos 3.
        Dim strInsertion As String
        ' sender is typed Object, so .Text is resolved by late binding at run time. This only
        ' compiles with Option Strict Off, and it raises MissingMemberException if a control
        ' without a Text member is ever passed in.
        strInsertion = sender.Text
        ' Trimming strips leading and trailing whitespace from the caption, so padding used to
        ' place a symbol on its button never reaches the transcription. A caption of only spaces
        ' inserts an empty string and leaves caretPos unchanged.
        strInsertion = strInsertion.Trim

        ' A selection survives the focus moving to the button, so SelectionLength can still be
        ' positive here, and then the selected text is overwritten. LostFocus has already set
        ' caretPos to SelectionStart, the start of that selection, so the advance below lands just
        ' after the replacement.
        If txtTextBuffer.SelectionLength > 0 Then
            txtTextBuffer.SelectedText = strInsertion
        Else
            ' Assigning Text rebuilds the whole contents and moves the box's own caret, which is
            ' why the position is kept in caretPos instead. String.Insert needs caretPos between 0
            ' and the current text length, or it raises ArgumentOutOfRangeException. Inserting at
            ' the length appends: caretPos 3 on "abc" adds to the end.
            txtTextBuffer.Text = txtTextBuffer.Text.Insert(caretPos, strInsertion)
        End If
        ' Advancing by the inserted length keeps caretPos just past the new text. With a
        ' two-character caption at caretPos 4, the next insertion goes in at 6.
        caretPos = caretPos + strInsertion.Length

    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtTextBuffer.Text = ""
        ' The emptied text has length 0, so keeping an old position such as 7 would make the next
        ' String.Insert throw. Resetting to 0 means the next symbol starts the new transcription.
        caretPos = 0
    End Sub
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Clipboard.SetText throws ArgumentNullException for an empty string, so an empty editor
        ' copies nothing and the clipboard keeps what it held.
        If txtTextBuffer.Text <> "" Then Clipboard.SetText(txtTextBuffer.Text)
    End Sub
    ''' <summary>
    ''' Like the handlers that follow, this one only passes sender on, so mthInsertText reads this
    ''' button's own caption, and e is passed along unused. The Handles clause needs a WithEvents
    ''' field with exactly this button's name, so renaming the button means changing the clause as
    ''' well.
    ''' </summary>
    Private Sub btnUnvoicedBilabialPlosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedBilabialPlosive.Click
        mthInsertText(sender, e)
    End Sub
    Private Sub txtTextBuffer_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtTextBuffer.LostFocus
        ' LostFocus fires as focus moves to the clicked button, before that button's Click, so
        ' caretPos holds the caret or selection start the user left. Later button clicks do not
        ' refocus the box, so this does not fire again, and caretPos then moves only through
        ' mthInsertText. After the user types or moves the caret in the box, the next loss of
        ' focus records the new position.
        caretPos = txtTextBuffer.SelectionStart
    End Sub
    Private Sub btnVoicedGlottalFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedGlottalFricative.Click
        mthInsertText(sender, e)
    End Sub
    Private Sub btnUnvoicedGlottalFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedGlottalFricative.Click
        mthInsertText(sender, e)
    End Sub
    Private Sub btnVoicedPharyngealFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedPharyngealFricative.Click
        mthInsertText(sender, e)
    End Sub
    Private Sub btnUnvoicedPharyngealFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedPharyngealFricative.Click
        mthInsertText(sender, e)
    End Sub

    ''' <summary>
    ''' Handlers in this run differ only in which button they handle and never inspect the caption.
    ''' A blank caption inserts nothing, and a multi-character caption is inserted whole.
    ''' </summary>
    Private Sub btnVoicedUvularFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedUvularFricative.Click
        mthInsertText(sender, e)
    End Sub
    Private Sub btnVoicedUvularTrill_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedUvularTrill.Click
        mthInsertText(sender, e)
    End Sub


    Private Sub btnVoicedUvularNasal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedUvularNasal.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedUvularPlosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedUvularPlosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUnvoicedUvularPlosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedUvularPlosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUnvoicedUvularFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedUvularFricative.Click
        mthInsertText(sender, e)
    End Sub

    ''' <summary>
    ''' These handlers are independent of one another and of their order in this file. Which symbol
    ''' follows which in the text depends only on click order and caretPos.
    ''' </summary>
    Private Sub btnVoicedVelarLateralApproximant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedVelarLateralApproximant.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedVelarApproximant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedVelarApproximant.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedVelarFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedVelarFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedVelarNasal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedVelarNasal.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedVelarPlosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedVelarPlosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUnvoicedVelarPlosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedVelarPlosive.Click
        mthInsertText(sender, e)
    End Sub


    Private Sub btnUnvoicedVelarFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedVelarFricative.Click
        mthInsertText(sender, e)
    End Sub

    ''' <summary>
    ''' If text is selected in the box when this button is clicked, the selection is replaced rather
    ''' than having the symbol inserted beside it, as with every button routed through
    ''' mthInsertText.
    ''' </summary>
    Private Sub btnVoicedPalatalNasal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedPalatalNasal.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedPalatalPlosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedPalatalPlosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUnvoicedPalatalPlosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedPalatalPlosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUnvoicedRetroflexPlosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedRetroflexPlosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedRetroflexPlosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedRetroflexPlosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedRetroflexNasal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedRetroflexNasal.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedRetroflexFlap_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedRetroflexFlap.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUnvoicedPalatalFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedPalatalFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedPalatalFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedPalatalFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedPalatalApproximant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedPalatalApproximant.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedPalatalLateralApproximant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedPalatalLateralApproximant.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedRetroflexLateralApproximant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedRetroflexLateralApproximant.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedRetroflexApproximant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedRetroflexApproximant.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedRetroflexFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedRetroflexFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUnvoicedRetroflexFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedRetroflexFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedPostalveolarFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedPostalveolarFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUnvoicedPostalveolarFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedPostalveolarFricative.Click
        mthInsertText(sender, e)
    End Sub

    ''' <summary>
    ''' Repeated clicks on one button insert its caption again each time, because caretPos moves
    ''' past each copy. Three clicks with a one-character caption add three characters and raise
    ''' caretPos by 3.
    ''' </summary>
    Private Sub btnUnvoicedAlveolarPlosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedAlveolarPlosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedAlveolarPlosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedAlveolarPlosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedAlveolarNasal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedAlveolarNasal.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedAlveolarTrill_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedAlveolarTrill.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedAlveolarTap_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedAlveolarTap.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedAlveolarLateralApproximant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedAlveolarLateralApproximant.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedAlveolarApproximant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedAlveolarApproximant.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedAlveolarLateralFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedAlveolarLateralFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUnvoicedAlveolarLateralFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedAlveolarLateralFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedAlveolarFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedAlveolarFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUnvoicedAlveolarFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedAlveolarFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedDentalFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedDentalFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUnvoicedDentalFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedDentalFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedLabiodentalApproximant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedLabiodentalApproximant.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedLabiodentalFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedLabiodentalFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUnvoicedLabiodentalFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedLabiodentalFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedLabiodentalFlap_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedLabiodentalFlap.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedLabiodentalNasal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedLabiodentalNasal.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUnvoicedBilabialFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedBilabialFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedBilabialFricative_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedBilabialFricative.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedBilabialTrill_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedBilabialTrill.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedBilabialNasal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedBilabialNasal.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVoicedBilabialPlosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoicedBilabialPlosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUnvoicedGlottalPlosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUnvoicedGlottalPlosive.Click
        mthInsertText(sender, e)
    End Sub

    ''' <summary>
    ''' Bracket buttons take the same path as symbols, so an opening bracket, then symbols, then a
    ''' closing bracket come out in click order. On an empty box with one-character captions, they
    ''' go in at positions 0, 1 and 2, and caretPos ends at 3.
    ''' </summary>
    Private Sub btnBracketSqOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBracketSqOpen.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnBracketSlash_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBracketSlash.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnBracketSqClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBracketSqClose.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnAlveolarFricativeEjective_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAlveolarFricativeEjective.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnBilabialClick_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBilabialClick.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnDentalAlveolarEjective_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDentalAlveolarEjective.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnBilabialEjective_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBilabialEjective.Click
        mthInsertText(sender, e)
    End Sub

    ''' <summary>
    ''' A button like this one inserts its caption directly after whatever was inserted last,
    ''' because caretPos already sits there. Nothing attaches it to a particular symbol beyond that
    ''' position.
    ''' </summary>
    Private Sub btnEjective_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEjective.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnBilabialVoicedImplosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBilabialVoicedImplosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnDentalAlveolarVoicedImplosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDentalAlveolarVoicedImplosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnPalatalVoicedImplosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPalatalVoicedImplosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVelarVoicedImplosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVelarVoicedImplosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnUvularVoicedImplosive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUvularVoicedImplosive.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnAlveloarLateralClick_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAlveloarLateralClick.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnPalatoalveolarClick_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPalatoalveolarClick.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnPostAlveolarClick_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPostAlveolarClick.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnDentalClick_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDentalClick.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnVelarEjective_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVelarEjective.Click
        mthInsertText(sender, e)
    End Sub

#End Region

#Region "IPA Vowel Controls"

    ''' <summary>
    ''' The vowel buttons share the consonant path unchanged. A vowel lands between two consonants
    ''' only if caretPos was left at that spot when the box lost focus.
    ''' </summary>
    Private Sub btnOpenBackRoundedVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenBackRoundedVowel.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnOpenBackUnroundedVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenBackUnroundedVowel.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnNearOpenCentralVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNearOpenCentralVowel.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnOpenFrontRoundedVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenFrontRoundedVowel.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnOpenFrontUnroundedVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenFrontUnroundedVowel.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnNearOpenFrontUnroundedVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNearOpenFrontUnroundedVowel.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnOpenMidBackRoundedVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenMidBackRoundedVowel.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnOpenMidBackUnroundedVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenMidBackUnroundedVowel.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnOpenMidCentralRoundedVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenMidCentralRoundedVowel.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnOpenMidCentralUnroundedVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenMidCentralUnroundedVowel.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnOpenMidFrontRoundedVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenMidFrontRoundedVowel.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnOpenMidFrontUnroundedVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenMidFrontUnroundedVowel.Click
        mthInsertText(sender, e)
    End Sub

    ''' <summary>
    ''' Each handler runs on the form's UI thread inside its Click event, so insertions never
    ''' interleave. One click finishes updating the text and caretPos before the next is handled.
    ''' </summary>
    Private Sub btnMidCentralVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMidCentralVowel.Click
        mthInsertText(sender, e)
    End Sub


    Private Sub btnCloseMidBackRoundedVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCloseMidBackRoundedVowel.Click
        mthInsertText(sender, e)
    End Sub

    Private Sub btnCloseMidBackUnroundedVowel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCloseMidBackUnroundedVowel.Click
        mthInsertText(sender, e)
    End Sub

#End Region

End Class

Option Strict On
Option Explicit On

Partial Public Class frmMain
  Inherits System.Windows.Forms.Form

#Region "Button Press Private"

#Region "VOWELS"

  ''' <summary>
  ''' Every button handler in this class has this same body and names no symbol. mthInsertText can
  ''' tell the buttons apart only through sender, so sender must stay the clicked button.
  ''' </summary>
  Private Sub btnCloseMidCentralRoundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseMidCentralRoundedVowel.Click
    mthInsertText(sender, e)
  End Sub

  ''' <summary>
  ''' A caption that trims to nothing still takes the selection branch, so with text highlighted in
  ''' the editor such a click deletes the highlighted text and leaves caretPos where LostFocus put
  ''' it.
  ''' </summary>
  Private Sub btnCloseMidCentralUnroundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseMidCentralUnroundedVowel.Click
    ' Passing sender through unchanged is what picks the symbol, since mthInsertText reads the
    ' caption from it. Forwarding Me instead would insert the form's title text.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnNearCloseNearBackRoundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNearCloseNearBackRoundedVowel.Click
    ' e is passed only to fit the shared signature. mthInsertText reads nothing from it, so any
    ' EventArgs value would give the same result.
    mthInsertText(sender, e)
  End Sub

  ''' <summary>
  ''' caretPos is one field shared by every handler in both partial files, so the next click on any
  ''' button continues from where the last insertion ended, whichever button made it.
  ''' </summary>
  Private Sub btnCloseBackRoundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseBackRoundedVowel.Click
    ' Two clicks here without returning to the editor insert the caption twice side by side. With
    ' caretPos 3 and a one-character caption, the first lands at 3 and the second at 4, because
    ' LostFocus does not run between them.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseBackUnroundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseBackUnroundedVowel.Click
    ' If Click is raised while the editor still has focus, as with PerformClick, LostFocus does
    ' not run first. With nothing selected, the symbol then goes to the stored caretPos, not to
    ' the editor's current cursor.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseCentralRoundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseCentralRoundedVowel.Click
    ' Moving this button to another tab or panel in the designer needs no change here, because the
    ' handler reaches it through the field named in Handles, not through its parent control.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseFrontUnroundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseFrontUnroundedVowel.Click
    ' After btnClear the text is empty and caretPos is 0, so the first click here makes the text
    ' equal to the trimmed caption and sets caretPos to the caption's length.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnNearCloseNearFrontRoundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNearCloseNearFrontRoundedVowel.Click
    ' A button named in two Handles clauses raises both handlers on each click, so its caption
    ' would be inserted twice and caretPos advanced twice.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnNearCloseNearFrontUnroundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNearCloseNearFrontUnroundedVowel.Click
    ' One method may list several buttons in its Handles clause, separated by commas, and sender
    ' would still identify the one that was clicked.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseMidFrontRoundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseMidFrontRoundedVowel.Click
    ' caretPos advances by UTF-16 length, so a caption of one base letter plus one combining mark
    ' moves it by 2 and the next click lands after both.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseMidFrontUnroundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseMidFrontUnroundedVowel.Click
    ' With text "abc" and "b" selected (SelectionStart 1, stored as caretPos 1), a one-character
    ' caption gives three characters again and caretPos 2, just after the new symbol.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseFrontRoundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseFrontRoundedVowel.Click
    ' Pressing Space or Enter on a focused button raises this same Click, so keyboard use follows
    ' the same caption and caretPos rules as the mouse.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCloseCentralUnroundedVowel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseCentralUnroundedVowel.Click
    ' A disabled button raises no Click from the user, so disabling it is enough to stop this
    ' insertion while the handler stays wired.
    mthInsertText(sender, e)
  End Sub

#End Region

#Region "OTHER SYMBOLS"

  '[ Voiceless labial-velar fricative ]
  Private Sub btnVoicelessLabialVelarFricative_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicelessLabialVelarFricative.Click
    ' The Handles clause needs a WithEvents member of exactly this name. Renaming the button
    ' without updating the clause stops the build rather than silently unhooking the click.
    mthInsertText(sender, e)
  End Sub

  '[ Single tie bar below ]
  Private Sub btnTieBarBottom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTieBarBottom.Click
    ' If the caption is a combining character, Unicode attaches it to the character just before
    ' caretPos. At caretPos 0 there is no character before it to attach to.
    mthInsertText(sender, e)
  End Sub

  '[ Voiceless labial-velar plosive ]
  Private Sub btnVoicelessLabialVelarPlosive_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicelessLabialVelarPlosive.Click
    mthInsertText(sender, e)
  End Sub

  '[ Single tie bar above ]
  Private Sub btnTopTieBar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTopTieBar.Click
    ' To put a symbol between two others, the user leaves the editor cursor between them. The
    ' caption goes in at that point and caretPos moves past it.
    mthInsertText(sender, e)
  End Sub

  'Voiceless palatal-velar fricative
  Private Sub btnVoicelessPalatalVelarFricative_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicelessPalatalVelarFricative.Click
    ' Handles follows the WithEvents field, so a new button assigned to the same field at run time
    ' is wired here automatically and the old one is unhooked.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnVoicedAlveolarLateralFlap_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicedAlveolarLateralFlap.Click
    mthInsertText(sender, e)
  End Sub

  'Voiced alveolo-palatal fricative
  Private Sub btnVoicedAlveoloPalatalFricative_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicedAlveoloPalatalFricative.Click
    ' sender is typed Object, and this file's Option Strict On would reject a late-bound
    ' sender.Text here. The late-bound caption read stays in mthInsertText, in a file without this
    ' option line.
    mthInsertText(sender, e)
  End Sub

  'Voiceless alveolo-palatal fricative
  Private Sub btnVoicelessAlveoloPalatalFricative_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicelessAlveoloPalatalFricative.Click
    ' Only spaces at the ends of a caption are trimmed. A caption " t s " inserts "t s", three
    ' characters, and advances caretPos by 3.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnEpiglottalPlosive_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEpiglottalPlosive.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnVoicedEpiglottalFricative_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicedEpiglottalFricative.Click
    ' Clicks are handled on the UI thread one after another, so two fast clicks cannot interleave
    ' their reads and writes of caretPos.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnVoicelessEpiglottalFricative_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicelessEpiglottalFricative.Click
    mthInsertText(sender, e)
  End Sub

  'voiced labial-palatal approximant
  Private Sub btnVoicedLabialPalatalApproximant_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicedLabialPalatalApproximant.Click
    ' The caption is inserted as it stands after trimming, so text shown on this button is exactly
    ' what reaches the editor. No separate value is kept anywhere.
    mthInsertText(sender, e)
  End Sub

  'voiced labial-velar approximant
  Private Sub btnVoicedLabialVelarApproximant_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicedLabialVelarApproximant.Click
    mthInsertText(sender, e)
  End Sub

  'Voiceless alveolar affricate
  Private Sub btnVoicelessAlveolarAffricate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicelessAlveolarAffricate.Click
    ' A caption of several characters is inserted as one unit. A three-character caption at
    ' caretPos 5 leaves caretPos at 8, past all of it.
    mthInsertText(sender, e)
  End Sub

#End Region

#Region "SUPRASEGMENTALS"

#Region "STRESS AND LENGTH"

  ''' <summary>
  ''' A new symbol button needs both its designer control and a Handles entry like these. A control
  ''' not listed in any Handles clause raises Click with nothing to receive it.
  ''' </summary>
  Private Sub btnPrimaryStress_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrimaryStress.Click
    ' Nothing checks the surrounding text. The caption goes exactly at caretPos, whatever
    ' characters are next to it.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnSyllableBreak_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSyllableBreak.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnMajorGroup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMajorGroup.Click
    ' Leaving btnClear for last and then clicking here starts the new text with this caption, even
    ' if the user never clicks into the editor.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnMinorGroup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMinorGroup.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnExtraShort_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExtraShort.Click
    ' btnCopy copies the editor text exactly as these clicks built it, including any symbols
    ' inserted here.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnHalfLong_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHalfLong.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLong_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLong.Click
    ' Editing this caption in the designer changes the inserted text without any edit here, since
    ' the handler passes no text of its own.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnSecondaryStress_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSecondaryStress.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLinking_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLinking.Click
    ' The caption is read at click time, so if code changes this button's Text at run time, the
    ' next click inserts the new caption.
    mthInsertText(sender, e)
  End Sub

#End Region

#End Region

#Region "DIACRITICS"

  ''' <summary>
  ''' This region name appears again below. Regions only fold code in the editor, so a handler's
  ''' placement among them has no effect on behaviour.
  ''' </summary>
  Private Sub btnVoicelessDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicelessDiacritic.Click
    ' Replacing a selection can shorten the text. With "abcd", "bc" selected (caretPos 1) and
    ' caption "x", the result is "axd" and caretPos 2.
    mthInsertText(sender, e)
  End Sub

#End Region

#Region "TONES, ACCENTS AND BOUNDARIES"

  Private Sub btnGlobalRiseSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGlobalRiseSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnUpstepSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUpstepSymbol.Click
    ' Tabbing between buttons does not fire the editor's LostFocus again, so walking through the
    ' buttons with the keyboard leaves caretPos unchanged.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnDownstepSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDownstepSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnRisingFallingSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRisingFallingSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLowRisingSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLowRisingSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnHighRisingSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHighRisingSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnFallingSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFallingSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnRisingSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRisingSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnRisingFallingDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRisingFallingDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  ''' <summary>
  ''' Visual Basic identifiers ignore case, so the capital B here still matches the button field.
  ''' </summary>
  Private Sub BtnLowRisingDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnLowRisingDiacritic.Click
    ' Changing only the letter case of the field name in the designer keeps this clause valid for
    ' the same reason.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnHighRisingDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHighRisingDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnFallingDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFallingDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnRisingDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRisingDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnExtraLowSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExtraLowSymbol.Click
    ' Apart from btnClear and each insertion, caretPos changes only when the editor loses focus.
    ' To move the next insertion point, the user must click back into the editor, move the cursor
    ' and leave it again.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLowSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLowSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnMidSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMidSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnHighSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHighSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnExtraHighSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExtraHighSymbol.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnExtraLowDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExtraLowDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLowDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLowDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnMidDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMidDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnHighDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHighDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnExtraHighDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExtraHighDiacritic.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#Region "DIACRITICS"

#Region "TENSE-LAX, BREATHY-CREAKY VOICED"

  Private Sub btnRetractedTongueRootDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRetractedTongueRootDiacritic.Click
    ' Handles needs a signature that fits the Click event, and (Object, EventArgs) does. The
    ' parameter names may differ freely.
    mthInsertText(sender, e)
  End Sub

  Private Sub btnAdvancedTongueRootDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdvancedTongueRootDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnNoAudibleReleaseDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNoAudibleReleaseDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLateralReleaseDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLateralReleaseDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnNasalReleaseDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNasalReleaseDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnNasalizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNasalizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLaminalDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLaminalDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnApicalDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnApicalDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnDentalDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDentalDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnBreathyVoicedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBreathyVoicedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCreakyVoicedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCreakyVoicedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLinguolabialDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLinguolabialDiacritic.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#Region "ADDITIONAL ARTICULATIONS"

  Private Sub btnLabalizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLabalizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnPalatizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPalatizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnVelarizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVelarizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnPharyngealizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPharyngealizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnVelarizedPharyngealizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVelarizedPharyngealizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnRaisedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRaisedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLoweredDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLoweredDiacritic.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#Region " SYLLABICITY AND RHOTISCITY "

  Private Sub btnRhoticityDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRhoticityDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnNonSyllabicDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNonSyllabicDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  'Syllabic
  Private Sub btnSyllabicDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSyllabicDiacritic.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#Region "CENTRALISATION AND MID-CENTRALISATION"

  Private Sub btnMidCentralizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMidCentralizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnCentralizedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCentralizedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#Region "VOICING AND VOWEL POSITION"

  Private Sub btnRetractedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRetractedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnAdvancedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdvancedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnLessRoundedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLessRoundedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnMoreRoundedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMoreRoundedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnAspiratedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAspiratedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

  Private Sub btnVoicedDiacritic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVoicedDiacritic.Click
    mthInsertText(sender, e)
  End Sub

#End Region

#End Region

#Region "TONES"

  Private Sub btnGlobalFallSymbol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGlobalFallSymbol.Click
    ' This last handler follows the same path as every other one. The caption is read and trimmed,
    ' then inserted at caretPos or over the selection, and caretPos advances by its length.
    mthInsertText(sender, e)
  End Sub

#End Region

#End Region

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents so that its handlers can be bound with Handles clauses.
    ''' Renaming a field therefore means renaming every Handles clause that names it. Assigning a
    ''' new control to a field moves those handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents btnClear As System.Windows.Forms.Button
    ''' <summary>
    ''' Friend lets any code in the same assembly read and replace these controls, not just this
    ''' form. A StatusStrip shows its content through the ToolStripItem objects in its Items
    ''' collection, so status text goes on one of those items rather than on the strip itself.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents lblBrackets As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button raises Click for a mouse click and also for Space or Enter while it has focus, and
    ''' PerformClick raises it from code. Any handler bound to these bracket buttons therefore runs
    ''' for keyboard use as well as for the mouse.
    ''' </summary>
    Friend WithEvents btnBracketSqOpen As System.Windows.Forms.Button
    Friend WithEvents btnBracketSqClose As System.Windows.Forms.Button
    Friend WithEvents btnBracketSlash As System.Windows.Forms.Button
    ''' <summary>
    ''' A TableLayoutPanel places each child in a row and column cell. To move a control between
    ''' cells, call SetCellPosition or add it with Controls.Add(control, column, row). Changing the
    ''' control's Location has no lasting effect while the panel lays it out.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' The order of these declarations does not set the order on screen. A control's position comes
    ''' from its Location, or from its cell when a TableLayoutPanel is its parent. Reordering these
    ''' lines therefore moves nothing, and moving a label on screen needs no change here.
    ''' </summary>
    Friend WithEvents lblPlosive As System.Windows.Forms.Label
    Friend WithEvents lblNasal As System.Windows.Forms.Label
    Friend WithEvents lblTrill As System.Windows.Forms.Label
    Friend WithEvents lblTapFlap As System.Windows.Forms.Label
    Friend WithEvents lblFricative As System.Windows.Forms.Label
    Friend WithEvents lblLateralFricative As System.Windows.Forms.Label
    Friend WithEvents lblApproximant As System.Windows.Forms.Label
    Friend WithEvents lblLateralApproximant As System.Windows.Forms.Label
    Friend WithEvents lblBilabial As System.Windows.Forms.Label
    Friend WithEvents lblLabiodental As System.Windows.Forms.Label
    Friend WithEvents lblDental As System.Windows.Forms.Label
    Friend WithEvents lblAlveolar As System.Windows.Forms.Label
    Friend WithEvents lblPostalveolar As System.Windows.Forms.Label
    Friend WithEvents lblRetroflex As System.Windows.Forms.Label
    Friend WithEvents lblPalatal As System.Windows.Forms.Label
    Friend WithEvents lblVelar As System.Windows.Forms.Label
    Friend WithEvents lblUvular As System.Windows.Forms.Label
    Friend WithEvents lblPharyngeal As System.Windows.Forms.Label
    Friend WithEvents lblGlottal As System.Windows.Forms.Label
    ''' <summary>
    ''' A single method can serve many of these buttons by listing each field's Click event in its
    ''' Handles clause. Its sender argument, cast to Button, then tells which button raised the
    ''' event. Removing a field means removing its entry from every such clause, or the project will
    ''' not compile.
    ''' </summary>
    Friend WithEvents btnUnvoicedBilabialPlosive As System.Windows.Forms.Button
    Friend WithEvents btnVoicedBilabialPlosive As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedAlveolarPlosive As System.Windows.Forms.Button
    Friend WithEvents btnVoicedAlveolarPlosive As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedRetroflexPlosive As System.Windows.Forms.Button
    Friend WithEvents btnVoicedRetroflexPlosive As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedPalatalPlosive As System.Windows.Forms.Button
    Friend WithEvents btnVoicedPalatalPlosive As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedVelarPlosive As System.Windows.Forms.Button
    Friend WithEvents btnVoicedVelarPlosive As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedUvularPlosive As System.Windows.Forms.Button
    Friend WithEvents btnVoicedUvularPlosive As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedGlottalPlosive As System.Windows.Forms.Button
    Friend WithEvents btnVoicedBilabialNasal As System.Windows.Forms.Button
    Friend WithEvents btnVoicedLabiodentalNasal As System.Windows.Forms.Button
    Friend WithEvents btnVoicedAlveolarNasal As System.Windows.Forms.Button
    Friend WithEvents btnVoicedRetroflexNasal As System.Windows.Forms.Button
    Friend WithEvents btnVoicedPalatalNasal As System.Windows.Forms.Button
    Friend WithEvents btnVoicedVelarNasal As System.Windows.Forms.Button
    Friend WithEvents btnVoicedUvularNasal As System.Windows.Forms.Button
    Friend WithEvents btnVoicedBilabialTrill As System.Windows.Forms.Button
    Friend WithEvents btnVoicedAlveolarTrill As System.Windows.Forms.Button
    Friend WithEvents btnVoicedUvularTrill As System.Windows.Forms.Button
    Friend WithEvents btnVoicedLabiodentalFlap As System.Windows.Forms.Button
    Friend WithEvents btnVoicedAlveolarTap As System.Windows.Forms.Button
    Friend WithEvents btnVoicedRetroflexFlap As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedBilabialFricative As System.Windows.Forms.Button
    Friend WithEvents btnVoicedBilabialFricative As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedLabiodentalFricative As System.Windows.Forms.Button
    Friend WithEvents btnVoicedLabiodentalFricative As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedDentalFricative As System.Windows.Forms.Button
    Friend WithEvents btnVoicedDentalFricative As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedAlveolarFricative As System.Windows.Forms.Button
    Friend WithEvents btnVoicedAlveolarFricative As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedPostalveolarFricative As System.Windows.Forms.Button
    Friend WithEvents btnVoicedPostalveolarFricative As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedRetroflexFricative As System.Windows.Forms.Button
    Friend WithEvents btnVoicedRetroflexFricative As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedPalatalFricative As System.Windows.Forms.Button
    Friend WithEvents btnVoicedPalatalFricative As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedVelarFricative As System.Windows.Forms.Button
    Friend WithEvents btnVoicedVelarFricative As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedUvularFricative As System.Windows.Forms.Button
    Friend WithEvents btnVoicedUvularFricative As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedPharyngealFricative As System.Windows.Forms.Button
    Friend WithEvents btnVoicedPharyngealFricative As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedGlottalFricative As System.Windows.Forms.Button
    Friend WithEvents btnVoicedGlottalFricative As System.Windows.Forms.Button
    Friend WithEvents btnUnvoicedAlveolarLateralFricative As System.Windows.Forms.Button
    Friend WithEvents btnVoicedAlveolarLateralFricative As System.Windows.Forms.Button
    Friend WithEvents btnVoicedAlveolarApproximant As System.Windows.Forms.Button
    Friend WithEvents btnVoicedLabiodentalApproximant As System.Windows.Forms.Button
    Friend WithEvents btnVoicedAlveolarLateralApproximant As System.Windows.Forms.Button
    Friend WithEvents btnVoicedRetroflexApproximant As System.Windows.Forms.Button
    Friend WithEvents btnVoicedRetroflexLateralApproximant As System.Windows.Forms.Button
    Friend WithEvents btnVoicedPalatalApproximant As System.Windows.Forms.Button
    Friend WithEvents btnVoicedPalatalLateralApproximant As System.Windows.Forms.Button
    Friend WithEvents btnVoicedVelarApproximant As System.Windows.Forms.Button
    Friend WithEvents btnVoicedVelarLateralApproximant As System.Windows.Forms.Button
    ''' <summary>
    ''' A Label cannot take keyboard focus and is skipped in the tab order. Headings like this one
    ''' and the row and column labels above are for display only and do not take part in keyboard
    ''' navigation.
    ''' </summary>
    Friend WithEvents lblPulmonicConsonants As System.Windows.Forms.Label
    ''' <summary>
    ''' A TableLayoutPanel can sit inside a cell of another container. Its own rows and columns are
    ''' then sized within the space that its parent gives it, so resizing the outer grid also
    ''' changes the room each inner cell gets.
    ''' </summary>
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' The numbers in these names are part of the identifiers only. The fields form no array, and
    ''' they are declared in the order 7, 6, 5, 3, 1, 4, 2, then 15 down to 8. Code that must visit
    ''' them in numeric order has to list them itself or find them by Name through a Controls
    ''' collection.
    ''' </summary>
    Friend WithEvents lblShade7 As System.Windows.Forms.Label
    Friend WithEvents lblShade6 As System.Windows.Forms.Label
    Friend WithEvents lblShade5 As System.Windows.Forms.Label
    Friend WithEvents lblShade3 As System.Windows.Forms.Label
    Friend WithEvents lblShade1 As System.Windows.Forms.Label
    Friend WithEvents lblShade4 As System.Windows.Forms.Label
    Friend WithEvents lblShade2 As System.Windows.Forms.Label
    Friend WithEvents lblShade15 As System.Windows.Forms.Label
    Friend WithEvents lblShade14 As System.Windows.Forms.Label
    Friend WithEvents lblShade13 As System.Windows.Forms.Label
    Friend WithEvents lblShade12 As System.Windows.Forms.Label
    Friend WithEvents lblShade11 As System.Windows.Forms.Label
    Friend WithEvents lblShade10 As System.Windows.Forms.Label
    Friend WithEvents lblShade9 As System.Windows.Forms.Label
    Friend WithEvents lblShade8 As System.Windows.Forms.Label
    Friend WithEvents lblNonPulmonicConsonants As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblClicks As System.Windows.Forms.Label
    Friend WithEvents lblVoicedImplosives As System.Windows.Forms.Label
    Friend WithEvents lblEjectives As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' The field is spelled btnAlveloarLateralClick, while the matching label is
    ''' lblAlveolarLateralClick. Code and Handles clauses must use each spelling exactly as written,
    ''' and a search for one spelling will not find the other.
    ''' </summary>
    Friend WithEvents btnAlveloarLateralClick As System.Windows.Forms.Button
    Friend WithEvents btnPalatoalveolarClick As System.Windows.Forms.Button
    Friend WithEvents btnPostAlveolarClick As System.Windows.Forms.Button
    Friend WithEvents lblBilabialClick As System.Windows.Forms.Label
    Friend WithEvents lblDentalClick As System.Windows.Forms.Label
    Friend WithEvents lblPostalveolarClick As System.Windows.Forms.Label
    Friend WithEvents lblPalatoalveolarClick As System.Windows.Forms.Label
    Friend WithEvents lblAlveolarLateralClick As System.Windows.Forms.Label
    ''' <summary>
    ''' These two buttons are declared apart from their matching labels, lblBilabialClick and
    ''' lblDentalClick. Nothing ties a button field to a label field, so renaming or removing one
    ''' leaves its partner as it is.
    ''' </summary>
    Friend WithEvents btnBilabialClick As System.Windows.Forms.Button
    Friend WithEvents btnDentalClick As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnAlveolarFricativeEjective As System.Windows.Forms.Button
    ''' <summary>
    ''' Identifiers such as Label85 say nothing about what the label shows. Check its Text property
    ''' before changing it. The numbers do not follow the order of declaration, so they cannot be
    ''' used to infer where a label sits.
    ''' </summary>
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    ''' <summary>
    ''' Buttons and labels alternate in this group, but each is an independent field. Renaming a
    ''' tone button does not rename the label declared next to it, and the reverse is also true.
    ''' </summary>
    Friend WithEvents btnExtraLowSymbol As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents btnLowSymbol As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents btnMidSymbol As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents btnHighSymbol As System.Windows.Forms.Button
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents btnExtraHighSymbol As System.Windows.Forms.Button
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents btnGlobalFallSymbol As System.Windows.Forms.Button
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents btnGlobalRiseSymbol As System.Windows.Forms.Button
    Friend WithEvents btnRisingFallingDiacritic As System.Windows.Forms.Button
    ''' <summary>
    ''' Visual Basic identifiers are not case-sensitive, so code that writes btnLowRisingDiacritic
    ''' still refers to this BtnLowRisingDiacritic field. Adding another field whose name differs
    ''' only in letter case would clash with it.
    ''' </summary>
    Friend WithEvents BtnLowRisingDiacritic As System.Windows.Forms.Button
    Friend WithEvents btnHighRisingDiacritic As System.Windows.Forms.Button
    Friend WithEvents btnFallingDiacritic As System.Windows.Forms.Button
    Friend WithEvents btnRisingDiacritic As System.Windows.Forms.Button
    ''' <summary>
    ''' Like the other generically numbered labels, this one is identified only by its field name.
    ''' Its purpose can only be judged from the Text it is given and the cell or position it
    ''' occupies.
    ''' </summary>
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' A RichTextBox stores formatting alongside its content, and its Text property returns only
    ''' the plain characters. Read Text, not Rtf, when the transcription itself is wanted.
    ''' </summary>
    Friend WithEvents txtTextBuffer As System.Windows.Forms.RichTextBox

    ''' <summary>
    ''' This is an Integer field with no initializer, so it reads 0 until something assigns it.
    ''' </summary>
    Public caretPos As Integer

End Class

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class EditorCheckForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' The DesignerGenerated attribute hands these declarations to the Windows Forms designer,
    ''' which rewrites them when the form is saved there. A hand edit that the designer does not
    ''' also pick up can be lost on the next save. _components is Private and not WithEvents, so no
    ''' Handles clause can name it.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each control field below is Friend WithEvents. Any code in the same assembly can reach it,
    ''' and handlers can attach to it with a Handles clause. Assigning a new object to the field
    ''' moves those handlers from the old object to the new one. Setting the field to Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents _customTabControl As CapaUtil.TellaNoPestanya
    ''' <summary>
    ''' Controls placed on an UltraTabSharedControlsPage appear on every tab, not on a single page.
    ''' </summary>
    Friend WithEvents _sharedControlsPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    ''' <summary>
    ''' Each tab page is declared directly before a GroupBox. The section numbers in the field names
    ''' follow the declaration order of these pairs: general is 1, report 2, print 3, export 4,
    ''' chart 5, mail 6, archive 7 and schedule 8. Declaration order is all that ties a section
    ''' number to a tab. Where a control actually appears depends on its Parent and its position in
    ''' a Controls collection.
    ''' </summary>
    Friend WithEvents _generalTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _generalGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Field numbering restarts at 01 in every section and uses two digits. Declaration order has
    ''' no effect on layout or tab order. Those come from each control's own properties and its
    ''' place in its parent's Controls collection, so moving a declaration up or down changes
    ''' nothing on screen. Across the eight sections there are 486 check editors: 47 + 22 + 41 + 91
    ''' + 71 + 69 + 112 + 33. Section 1 also has one numeric editor.
    ''' </summary>
    Friend WithEvents _section1Check01 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' A Handles clause can only name a WithEvents field. Removing WithEvents from the binding
    ''' source or the data set, or renaming either of them, stops compilation of any handler that
    ''' refers to them by name. The same holds for every control field here.
    ''' </summary>
    Friend WithEvents _reportDataSet As CapaDatos.DsInformesAutomaticos
    ''' <summary>
    ''' Check02 comes after the data set field, so the section 1 checks are not one unbroken run of
    ''' declarations. Until a WithEvents field is given an object it holds Nothing. Reading any
    ''' member through it before then throws a NullReferenceException, so test it with Is Nothing
    ''' first.
    ''' </summary>
    Friend WithEvents _section1Check02 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check03 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check04 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check05 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check06 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check07 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' A field name built from a number with the format string "00" matches the fields here. For
    ''' example, 8 formats as "08" and gives _section1Check08. Formatting 8 without padding gives
    ''' "8", which names no field in this class.
    ''' </summary>
    Friend WithEvents _section1Check08 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check09 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check10 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check11 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' The numeric editor is declared between Check11 and Check12 but takes no number of its own.
    ''' The check numbering in section 1 therefore runs from 01 to 47 with no gap.
    ''' </summary>
    Friend WithEvents _section1Numeric As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' Check12 comes straight after the numeric editor. Counting declarations gives a different
    ''' number here. Check12 is the thirteenth editor declared in section 1 once the numeric editor
    ''' is counted. It is also the thirteenth field after Check01, because the data set, Check02 to
    ''' Check11 and the numeric editor come in between.
    ''' </summary>
    Friend WithEvents _section1Check12 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check13 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check14 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check15 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check16 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check17 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check18 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check19 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Each WithEvents field is reached through a property. Reading one of these 486 check fields,
    ''' or any other control field here, is a property call rather than a plain field load.
    ''' </summary>
    Friend WithEvents _section1Check20 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check21 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check22 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check23 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check24 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check25 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check26 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check27 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check28 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check29 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Visual Basic wraps each WithEvents variable in a property of the same name. Reflection that
    ''' looks up a name such as _section1Check30 must therefore search properties, not fields. The
    ''' setter of that property is where Handles-bound handlers are taken off the old object and put
    ''' on the new one.
    ''' </summary>
    Friend WithEvents _section1Check30 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check31 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check32 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check33 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check34 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check35 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check36 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check37 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check38 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Check39 is the last check before the tool strip. This is the third and last place in section
    ''' 1 where other fields split the run of check numbers. The data set splits 01 from 02, the
    ''' numeric editor splits 11 from 12, and the tool strip with its buttons splits 39 from 40.
    ''' </summary>
    Friend WithEvents _section1Check39 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' The tool strip and its two buttons sit among the section 1 checks, after Check39. The
    ''' buttons are ToolStripButton items, not controls. They belong to the tool strip's Items
    ''' collection, not to any Controls collection, so code that walks Controls to find editors
    ''' never reaches them. They are WithEvents so a Click handler can bind to them with Handles.
    ''' </summary>
    Friend WithEvents _section1ToolStrip As CapaUtil.TellaNoToolStrip
    ''' <summary>
    ''' The button is a plain System.Windows.Forms.ToolStripButton, while the strip that holds it is
    ''' CapaUtil.TellaNoToolStrip. A handler bound with Handles on this field stops getting the
    ''' button's Click if the field is later assigned a different button.
    ''' </summary>
    Friend WithEvents _section1ToolButton1 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The two buttons share one type, and only the suffix 1 or 2 tells them apart. One handler can
    ''' list both in its Handles clause and then compare sender with each field to see which was
    ''' clicked.
    ''' </summary>
    Friend WithEvents _section1ToolButton2 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Checks 40 to 47 carry on the section 1 numbering after the tool strip. The section ends at
    ''' 47.
    ''' </summary>
    Friend WithEvents _section1Check40 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Check41 to Check47, together with Check40, make the checks of section 1 that follow the tool
    ''' strip: 47 − 39 = 8.
    ''' </summary>
    Friend WithEvents _section1Check41 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check42 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check43 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check44 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check45 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section1Check46 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Check47 closes section 1. Because the numbering has no gaps, its number equals the section's
    ''' check count, so the running total of checks is 47 at this point.
    ''' </summary>
    Friend WithEvents _section1Check47 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' The report tab page opens section 2. The running totals of check editors from here are 69
    ''' after section 2, 110 after section 3, 201 after section 4, 272 after section 5, 341 after
    ''' section 6, 453 after section 7 and 486 after section 8.
    ''' </summary>
    Friend WithEvents _reportTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' The section 2 group box comes straight after its tab page, the same pairing as in section 1.
    ''' The field declarations themselves do not record which control is the Parent of which.
    ''' </summary>
    Friend WithEvents _reportGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Section 2 holds 22 checks, numbered 01 to 22, the fewest of the eight sections.
    ''' </summary>
    Friend WithEvents _section2Check01 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Unlike section 1, section 2 has no other field declared between Check01 and Check22.
    ''' </summary>
    Friend WithEvents _section2Check02 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check03 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check04 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check05 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check06 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check07 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check08 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check09 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' A check's position in declaration order across the whole form is its number plus the checks
    ''' of all earlier sections. For example, _section2Check10 is check 47 + 10 = 57.
    ''' </summary>
    Friend WithEvents _section2Check10 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check11 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check12 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check13 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check14 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check15 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check16 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check17 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check18 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check19 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check20 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section2Check21 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Check22 closes section 2, which brings the running total to 47 + 22 = 69 checks.
    ''' </summary>
    Friend WithEvents _section2Check22 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' The print tab page opens section 3 and is again followed directly by its group box.
    ''' </summary>
    Friend WithEvents _printTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _printGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Section 3 holds 41 checks, numbered 01 to 41.
    ''' </summary>
    Friend WithEvents _section3Check01 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Like sections 2 and 4 to 8, section 3 holds only checks between its group box and the next
    ''' tab page.
    ''' </summary>
    Friend WithEvents _section3Check02 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check03 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check04 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check05 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check06 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check07 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' One Handles clause can list the same event of several of these fields, separated by commas,
    ''' so one method can serve a group of checks. Each field still needs its own entry in that
    ''' list.
    ''' </summary>
    Friend WithEvents _section3Check08 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check09 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check10 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check11 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check12 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check13 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check14 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check15 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check16 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check17 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check18 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check19 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check20 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' _section3Check21 is check 69 + 21 = 90 in declaration order across the form.
    ''' </summary>
    Friend WithEvents _section3Check21 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check22 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check23 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check24 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check25 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check26 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check27 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check28 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check29 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check30 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check31 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check32 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check33 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check34 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check35 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check36 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check37 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check38 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check39 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section3Check40 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Check41 closes section 3, for 69 + 41 = 110 checks so far.
    ''' </summary>
    Friend WithEvents _section3Check41 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' The export tab page opens section 4, the second-largest section.
    ''' </summary>
    Friend WithEvents _exportTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _exportGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Section 4 holds 91 checks, numbered 01 to 91. Only section 7 has more.
    ''' </summary>
    Friend WithEvents _section4Check01 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Every section 4 suffix has exactly two digits, so an ordinal sort of these names matches
    ''' numeric order. For example, "09" sorts before "10" and "90" before "91".
    ''' </summary>
    Friend WithEvents _section4Check02 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check03 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check04 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check05 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check06 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check07 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check08 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check09 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check10 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check11 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Because these fields are Friend, another form in the same assembly can reach
    ''' _section4Check13 through a reference to this form. Renaming the field breaks such code at
    ''' compile time, not at run time.
    ''' </summary>
    Friend WithEvents _section4Check12 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check13 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check14 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check15 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check16 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check17 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check18 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check19 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check20 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check21 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check22 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check23 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check24 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check25 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check26 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check27 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check28 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check29 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check30 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check31 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check32 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check33 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check34 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check35 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check36 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check37 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check38 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check39 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check40 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check41 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' _section4Check42 is check 110 + 42 = 152 in declaration order across the form.
    ''' </summary>
    Friend WithEvents _section4Check42 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check43 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check44 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check45 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check46 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check47 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check48 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check49 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check50 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check51 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check52 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check53 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check54 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check55 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check56 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check57 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check58 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check59 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check60 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check61 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' _section4Check62 is check 110 + 62 = 172 in declaration order across the form.
    ''' </summary>
    Friend WithEvents _section4Check62 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check63 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check64 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check65 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check66 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check67 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check68 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check69 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check70 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check71 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check72 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check73 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check74 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check75 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check76 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check77 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check78 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check79 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check80 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check81 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check82 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check83 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check84 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check85 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check86 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check87 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check88 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check89 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section4Check90 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Check91 closes section 4, for 110 + 91 = 201 checks so far, a little over two fifths of all
    ''' 486.
    ''' </summary>
    Friend WithEvents _section4Check91 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' The chart tab page opens section 5, and its group box follows it directly.
    ''' </summary>
    Friend WithEvents _chartTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _chartGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Section 5 holds 71 checks, numbered 01 to 71.
    ''' </summary>
    Friend WithEvents _section5Check01 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' With 71 checks, section 5 is the third largest, after section 7 with 112 and section 4 with
    ''' 91.
    ''' </summary>
    Friend WithEvents _section5Check02 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check03 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check04 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check05 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check06 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check07 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check08 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check09 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check10 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check11 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check12 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check13 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check14 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check15 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check16 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check17 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check18 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check19 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check20 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check21 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check22 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check23 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check24 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check25 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check26 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check27 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check28 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check29 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check30 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check31 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check32 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check33 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check34 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check35 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' _section5Check36 is the middle of section 5, with 35 checks before it and 71 − 36 = 35 after
    ''' it. Across the form it is check 201 + 36 = 237.
    ''' </summary>
    Friend WithEvents _section5Check36 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check37 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check38 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check39 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check40 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check41 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check42 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check43 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check44 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check45 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check46 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check47 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check48 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check49 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check50 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check51 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check52 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check53 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check54 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check55 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check56 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check57 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check58 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check59 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check60 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check61 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check62 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check63 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check64 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check65 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check66 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check67 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check68 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check69 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section5Check70 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Check71 closes section 5, for 201 + 71 = 272 checks so far.
    ''' </summary>
    Friend WithEvents _section5Check71 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' The mail tab page opens section 6, and its group box comes next.
    ''' </summary>
    Friend WithEvents _mailTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _mailGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Section 6 holds 69 checks, numbered 01 to 69.
    ''' </summary>
    Friend WithEvents _section6Check01 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Section 6 has 69 checks, two fewer than section 5, and like it keeps two-digit numbering
    ''' throughout.
    ''' </summary>
    Friend WithEvents _section6Check02 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check03 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check04 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check05 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check06 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check07 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check08 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check09 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check10 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check11 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check12 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check13 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check14 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check15 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check16 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check17 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check18 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check19 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check20 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check21 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check22 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check23 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check24 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check25 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check26 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check27 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check28 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check29 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check30 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check31 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check32 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check33 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check34 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check35 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check36 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check37 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check38 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check39 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' _section6Check40 is check 272 + 40 = 312 in declaration order across the form.
    ''' </summary>
    Friend WithEvents _section6Check40 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check41 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check42 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check43 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check44 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check45 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check46 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check47 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check48 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check49 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check50 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check51 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check52 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check53 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check54 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check55 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check56 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check57 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check58 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check59 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check60 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check61 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check62 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check63 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check64 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check65 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check66 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check67 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section6Check68 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Check69 closes section 6, for 272 + 69 = 341 checks so far.
    ''' </summary>
    Friend WithEvents _section6Check69 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' The archive tab page opens section 7, whose 112 checks are close to a quarter of the 486 on
    ''' the form.
    ''' </summary>
    Friend WithEvents _archiveTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _archiveGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Section 7 is the largest, with 112 checks, and the only section whose numbering goes past
    ''' 99.
    ''' </summary>
    Friend WithEvents _section7Check01 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Section 7 alone has more checks than sections 1, 2 and 3 together: 47 + 22 + 41 = 110,
    ''' against 112.
    ''' </summary>
    Friend WithEvents _section7Check02 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check03 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check04 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check05 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check06 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check07 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check08 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check09 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check10 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check11 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check12 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check13 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check14 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check15 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check16 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check17 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check18 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check19 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check20 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check21 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check22 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check23 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check24 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check25 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check26 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check27 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check28 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check29 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check30 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check31 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check32 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check33 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check34 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check35 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check36 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check37 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check38 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check39 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check40 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check41 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check42 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check43 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check44 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' _section7Check45 is check 341 + 45 = 386 in declaration order across the form.
    ''' </summary>
    Friend WithEvents _section7Check45 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check46 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check47 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check48 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check49 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check50 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check51 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check52 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check53 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check54 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check55 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check56 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check57 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check58 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check59 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check60 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check61 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check62 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check63 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check64 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check65 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check66 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check67 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check68 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check69 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check70 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check71 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check72 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check73 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check74 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check75 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check76 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check77 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check78 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check79 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check80 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check81 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check82 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check83 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check84 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check85 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check86 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check87 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check88 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check89 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check90 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check91 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check92 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check93 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check94 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check95 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check96 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check97 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check98 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' A name built with the format "00" still finds the right field past this point. That format
    ''' only sets a minimum of two digits, so 100 stays "100". Taking a fixed two-character slice of
    ''' the suffix would instead read "10" from _section7Check100.
    ''' </summary>
    Friend WithEvents _section7Check99 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Two-digit padding ends at 99, so checks 100 to 112 carry three digits. An ordinal sort on
    ''' the field names places _section7Check100 right after _section7Check10 and before
    ''' _section7Check11, because the character after "Check1" is '0' in one name and '1' in the
    ''' other. Any code that orders these controls by name will interleave the two ranges.
    ''' </summary>
    Friend WithEvents _section7Check100 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' By the same ordinal-sort effect, "Check101" sorts after "Check10" and before "Check11". So
    ''' Check100 to Check109 all fall between Check10 and Check11 in such a sort.
    ''' </summary>
    Friend WithEvents _section7Check101 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check102 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check103 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check104 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check105 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check106 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check107 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check108 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check109 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' In an ordinal sort, _section7Check110 to _section7Check112 fall right after _section7Check11
    ''' and before _section7Check12. This is because "Check11" is a prefix of each of them, and the
    ''' shorter name sorts first.
    ''' </summary>
    Friend WithEvents _section7Check110 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section7Check111 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Check112 closes section 7, for 341 + 112 = 453 checks so far.
    ''' </summary>
    Friend WithEvents _section7Check112 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' The schedule tab page opens section 8, the last of the eight tab page and group box pairs.
    ''' </summary>
    Friend WithEvents _scheduleTabPage As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _scheduleGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Section 8 holds 33 checks, numbered 01 to 33.
    ''' </summary>
    Friend WithEvents _section8Check01 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Section 8 holds the last 33 checks, which are overall positions 454 to 486 in declaration
    ''' order.
    ''' </summary>
    Friend WithEvents _section8Check02 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check03 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check04 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check05 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check06 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check07 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check08 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check09 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check10 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check11 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check12 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check13 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check14 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check15 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check16 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' _section8Check17 is the middle of section 8, with 16 checks before it and 16 after. Across
    ''' the form it is check 453 + 17 = 470.
    ''' </summary>
    Friend WithEvents _section8Check17 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check18 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check19 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check20 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check21 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check22 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check23 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check24 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check25 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check26 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check27 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check28 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check29 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check30 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check31 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _section8Check32 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Check33 is the last editor field, and 453 + 33 = 486 agrees with the total across all eight
    ''' sections. Only the Boolean flag is declared after it.
    ''' </summary>
    Friend WithEvents _section8Check33 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Visual Basic starts Boolean fields as False, so this flag reads False until some code sets
    ''' it. It is Private and not WithEvents, so no Handles clause refers to it.
    ''' </summary>
    Private _isLoaded As Boolean
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class BlockSettingsForm
    Inherits CapaUtil.zFormBase

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control here is Friend WithEvents, so any class in the same assembly can read or
    ''' replace it. Assigning a new instance to one of these fields unhooks the Handles methods from
    ''' the old control and hooks them to the new one. Renaming a field breaks every Handles clause
    ''' and every outside reference that uses the old name.
    ''' </summary>
    Friend WithEvents _tabSettings As CapaUtil.TellaNoPestanya
    ''' <summary>
    ''' Controls placed on the shared controls page show on every tab of the tab control, not on a
    ''' single page. Anything moved onto it becomes visible across all the block settings tabs.
    ''' </summary>
    Friend WithEvents _sharedControlsTabPage As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    ''' <summary>
    ''' _codeNumericEditor is declared by itself, ahead of the binding source and the data set. The
    ''' numbered runs of editors that follow do not include it.
    ''' </summary>
    Friend WithEvents _codeNumericEditor As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' This is the only BindingSource declared on the form.
    ''' </summary>
    Friend WithEvents _bindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The form holds its own DsCapturas instance as a field. Replacing the instance leaves
    ''' anything still bound to the old object pointing at that old object.
    ''' </summary>
    Friend WithEvents _capturesDataSet As CapaDatos.DsCapturas
    ''' <summary>
    ''' A run of fields starts here and ends at _textEditor02. Only _position1CheckEditor,
    ''' _startA1NumericEditor and _report1CheckEditor carry a 1. The other fields use plain sequence
    ''' numbers or no number, so searching by the digit misses most of this run.
    ''' </summary>
    Friend WithEvents _textEditor01 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _position1CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _startA1NumericEditor As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' The _numericEditorNN numbers count across the whole form, not within a run. Numbers 01 to 07
    ''' all fall in this first run, 08 and 09 in the run for 2, and then the numbering jumps to 26.
    ''' </summary>
    Friend WithEvents _numericEditor01 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor02 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor03 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _separatorsCheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _separatorTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _numericEditor04 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor05 As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' _checkEditor01 sits just before the block lines editor. Runs 3, 5 and 6 put their
    ''' _recordsNCheckEditor in that same place, and runs 2 and 4 put _checkEditor04 and
    ''' _checkEditor06 there. The generic name alone does not show which option the check holds.
    ''' </summary>
    Friend WithEvents _checkEditor01 As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Each of runs 2 to 9 has a _blockLinesNNumericEditor. This one for the first run has no
    ''' digit, so code that builds the field name from a run number cannot reach it.
    ''' </summary>
    Friend WithEvents _blockLinesNumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor06 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor07 As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' In runs 1 to 6, each report check is followed directly by an even-numbered text editor (02,
    ''' 04, 06, 08, 10, 12). Runs 8 and 9 follow it with _report8FileTextEditor and
    ''' _report9FileTextEditor instead.
    ''' </summary>
    Friend WithEvents _report1CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _textEditor02 As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' An Infragistics UltraTabPageControl is the container for one tab's controls. Declaring
    ''' _tabPage4 between two runs of editors does not put either run on it. Which controls it holds
    ''' does not follow from this list.
    ''' </summary>
    Friend WithEvents _tabPage4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' A second run starts here. The fields that carry a 2 are _startB2, _separator2, _fieldA2,
    ''' _blockLines2, _lineB2 and _report2. The others are plain sequence numbers.
    ''' </summary>
    Friend WithEvents _textEditor03 As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' _checkEditor02 here and _checkEditor05 in run 3 sit right after their run's first text
    ''' editor. Runs 1, 4, 5 and 6 use that place for a _positionNCheckEditor.
    ''' </summary>
    Friend WithEvents _checkEditor02 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _numericEditor08 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor09 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _startB2NumericEditor As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' _checkEditor03 is declared directly before _separator2TextEditor. Runs 1 and 3 to 6 put a
    ''' separators check in that place, each paired with a separator text editor declared right
    ''' after it.
    ''' </summary>
    Friend WithEvents _checkEditor03 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _separator2TextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _fieldA2NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _checkEditor04 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _blockLines2NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _lineB2NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _report2CheckEditor As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' _textEditor04 closes the run for 2 in the same way _textEditor02 closes the first run, right
    ''' after the report check.
    ''' </summary>
    Friend WithEvents _textEditor04 As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' The tab page fields are not declared in numeric order (3 and 4 come before 1 and 2). Their
    ''' numbers say nothing about where the pages sit in the tab control.
    ''' </summary>
    Friend WithEvents _tabPage5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' _tabPage6 follows _tabPage5 with no fields between them. The two pages' contents cannot be
    ''' inferred from where either is declared.
    ''' </summary>
    Friend WithEvents _tabPage6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' Each run mixes its lettered editors differently. This run has _endA3 and _endB3 but no start
    ''' editor carrying a 3, while run 4 has _startA4 and _endA4. Code that builds field names from
    ''' a run number plus a letter will not find a match in every run.
    ''' </summary>
    Friend WithEvents _textEditor05 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _checkEditor05 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _endA3NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _endB3NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _separators3CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _separator3TextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _fieldB3NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _records3CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _blockLines3NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _lineB3NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _report3CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _textEditor06 As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' The run for 4 starts here. It is the only run whose editors include a C letter, in addition
    ''' to A and B.
    ''' </summary>
    Friend WithEvents _textEditor07 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _position4CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _startA4NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _endA4NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _separators4CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _separator4TextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _fieldB4NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _checkEditor06 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _blockLines4NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _lineA4NumericEditor As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' _lineC4NumericEditor is the only editor with a C in its name. The labels IniC4Label,
    ''' FinC4Label, CampoC4Label, LineaC4Label and FieldC4ValueLabel carry the same C4 pair, so they
    ''' go together by name.
    ''' </summary>
    Friend WithEvents _lineC4NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _report4CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _textEditor08 As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' The run for 5 starts here. It has _endA5 and _endB5 but no lettered start editor, so its
    ''' lettered set differs from runs 4 and 6.
    ''' </summary>
    Friend WithEvents _textEditor09 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _position5CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _endA5NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _endB5NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _separators5CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _separator5TextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _fieldA5NumericEditor As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' Numbering of _numericEditorNN resumes at 26 here. It runs to 31 through runs 5 and 6, and
    ''' then 32 and 33 appear once each in runs 8 and 9.
    ''' </summary>
    Friend WithEvents _numericEditor26 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _records5CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _blockLines5NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor27 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _lineB5NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _report5CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _textEditor10 As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' The run for 6 starts here. It has both _startA6 and _endA6 and four sequence-numbered
    ''' editors (28 to 31) among its lettered ones.
    ''' </summary>
    Friend WithEvents _textEditor11 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _position6CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _startA6NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _endA6NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor28 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor29 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _separators6CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _separator6TextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _fieldA6NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor30 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _records6CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _blockLines6NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor31 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _lineB6NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _report6CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _textEditor12 As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' There are eighteen TellaNoBotonBuscador fields but only one OpenFileDialog, so any file picking
    ''' done through the dialog shares that single instance.
    ''' </summary>
    Friend WithEvents _searchButton1 As CapaUtil.TellaNoBotonBuscador
    ''' <summary>
    ''' _optionEditor01 and the five _actionNOptionEditor fields for 2 to 6 are declared together
    ''' here, away from the runs whose numbers they share. _optionEditor02, 03 and 04 are declared
    ''' inside the runs for 7, 8 and 9 instead.
    ''' </summary>
    Friend WithEvents _optionEditor01 As CapaUtil.TellaNoEditorOption
    Friend WithEvents _searchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _action2OptionEditor As CapaUtil.TellaNoEditorOption
    Friend WithEvents _action3OptionEditor As CapaUtil.TellaNoEditorOption
    Friend WithEvents _action4OptionEditor As CapaUtil.TellaNoEditorOption
    Friend WithEvents _action5OptionEditor As CapaUtil.TellaNoEditorOption
    Friend WithEvents _action6OptionEditor As CapaUtil.TellaNoEditorOption
    ''' <summary>
    ''' The GroupBox fields are numbered 08, 11 and 16 to 30, with search buttons between them. The
    ''' numbers are not contiguous and do not index anything. A control moved into another GroupBox
    ''' keeps its Location value, but that value is then measured from the new box's corner, so the
    ''' control can shift on screen.
    ''' </summary>
    Friend WithEvents _groupBox08 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Search buttons 1 to 12 are declared among the group boxes. Buttons 13 and 14 come at the
    ''' head of the run for 7, and 15 to 18 sit beside the runs for 7 to 9. Nothing in these
    ''' declarations ties a button number to a particular editor.
    ''' </summary>
    Friend WithEvents _searchButton3 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButton4 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _groupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents _searchButton5 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButton6 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _groupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents _searchButton7 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _groupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents _searchButton8 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _groupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents _searchButton9 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _groupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents _searchButton10 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _groupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents _searchButton11 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _groupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents _searchButton12 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _groupBox30 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A reused OpenFileDialog keeps its last FileName, Filter and InitialDirectory between calls.
    ''' Whatever one button leaves behind is still set the next time another button opens it, unless
    ''' it is reset first.
    ''' </summary>
    Friend WithEvents _openFileDialog As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' The run for 7 starts here with two generic checks, _checkEditor07 and _checkEditor08, and
    ''' its own option editor. It has no check with position in its name, unlike runs 8 and 9.
    ''' </summary>
    Friend WithEvents _tabPage7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _searchButton13 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _searchButton14 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _checkEditor07 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _checkEditor08 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _optionEditor02 As CapaUtil.TellaNoEditorOption
    ''' <summary>
    ''' Runs 7, 8 and 9 declare their fields roughly in reverse of runs 1 to 6. Line editors come
    ''' first (B before A), then block lines, a generic check, field B before field A, and the
    ''' separator. Start and end editors come last.
    ''' </summary>
    Friend WithEvents _lineB7NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _lineA7NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _blockLines7NumericEditor As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' _checkEditor09 follows the block lines editor. _checkEditor10 and _checkEditor12 hold that
    ''' same place in runs 8 and 9.
    ''' </summary>
    Friend WithEvents _checkEditor09 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _fieldB7NumericEditor As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' CampoA7TellaNoEditorNumerico and Separador7TellaNoEditorTexto lack the leading underscore
    ''' and camel-case pattern of their neighbours. A search for _fieldA7 or _separator7 finds
    ''' neither field.
    ''' </summary>
    Friend WithEvents CampoA7TellaNoEditorNumerico As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents Separador7TellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' The file text editor for the first report is declared apart from the first report check
    ''' editor. The pairing between a report check and its file editor comes from the names, not
    ''' from where the fields sit in this list.
    ''' </summary>
    Friend WithEvents FicheroRapport7TellaNoEditorTexto As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' Rapport7TellaNoEditorCheck is the report check for 7, but it follows the PascalCase pattern,
    ''' unlike _report8CheckEditor and _report9CheckEditor. Code that looks up report checks by a
    ''' single name pattern misses one of the three.
    ''' </summary>
    Friend WithEvents Rapport7TellaNoEditorCheck As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' Label fields use three naming schemes: plain LabelNN, role names ending in Label or
    ''' ValueLabel, and _labelNNExtra further down. Only the role names say anything about what a
    ''' label sits next to.
    ''' </summary>
    Friend WithEvents Fichero1Label As System.Windows.Forms.Label
    Friend WithEvents Posicion1Label As System.Windows.Forms.Label
    ''' <summary>
    ''' A Label cannot take focus. If its Text has an ampersand mnemonic, pressing that key moves
    ''' focus to the control after the label in tab order. The label's TabIndex must therefore stay
    ''' just before its editor's for the shortcut to reach that editor.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents IniB1Label As System.Windows.Forms.Label
    Friend WithEvents FinB1Label As System.Windows.Forms.Label
    Friend WithEvents SeparadoresLabel As System.Windows.Forms.Label
    Friend WithEvents SeparadorLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RegistrosLabel As System.Windows.Forms.Label
    Friend WithEvents NLineasBloqueLabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Rapport1Label As System.Windows.Forms.Label
    ''' <summary>
    ''' IniC4Label through LineaC4Label are the only role-named labels carrying a run number other
    ''' than 1.
    ''' </summary>
    Friend WithEvents IniC4Label As System.Windows.Forms.Label
    Friend WithEvents FinC4Label As System.Windows.Forms.Label
    Friend WithEvents CampoC4Label As System.Windows.Forms.Label
    Friend WithEvents LineaC4Label As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Several labels exist both as plain names and with a Plain or Extra suffix, such as _label08
    ''' and _label08Extra. These are separate controls, so a rename or a search-and-replace on the
    ''' shorter name can also hit the longer one.
    ''' </summary>
    Friend WithEvents EndValueLabel As System.Windows.Forms.Label
    Friend WithEvents SeparatorsValueLabel As System.Windows.Forms.Label
    Friend WithEvents SeparatorValueLabel As System.Windows.Forms.Label
    Friend WithEvents StartValueLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents FieldC4ValueLabel As System.Windows.Forms.Label
    Friend WithEvents ReportDetailValueLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The LabelNN fields are not declared in number order; Label31 and Label32, for example, come
    ''' before Label27. Their numbers say nothing about screen position, and the numbers are not
    ''' contiguous.
    ''' </summary>
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents FieldValueLabel As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    ''' <summary>
    ''' The ValueLabel fields, from EndValueLabel down to EndDataValueLabel, carry no run number.
    ''' Nothing in their names links any one of them to a particular run.
    ''' </summary>
    Friend WithEvents RecordsValueLabel As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents LineValueLabel As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents LinesPerBlockValueLabel As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents ReportValueLabel As System.Windows.Forms.Label
    Friend WithEvents PositionValueLabel As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents FileValueLabel As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents EndDataValueLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' _labelNNExtra fields run without a gap from 15 to 62 across this block and the runs for 8
    ''' and 9. Their numbers overlap the LabelNN range, so the same number can name two unrelated
    ''' labels.
    ''' </summary>
    Friend WithEvents _label15Extra As System.Windows.Forms.Label
    Friend WithEvents _label16Extra As System.Windows.Forms.Label
    Friend WithEvents _label17Extra As System.Windows.Forms.Label
    Friend WithEvents _label18Extra As System.Windows.Forms.Label
    Friend WithEvents _label19Extra As System.Windows.Forms.Label
    Friend WithEvents _label20Extra As System.Windows.Forms.Label
    Friend WithEvents _label21Extra As System.Windows.Forms.Label
    Friend WithEvents _label22Extra As System.Windows.Forms.Label
    Friend WithEvents _label23Extra As System.Windows.Forms.Label
    Friend WithEvents _label24Extra As System.Windows.Forms.Label
    Friend WithEvents _label25Extra As System.Windows.Forms.Label
    Friend WithEvents _label26Extra As System.Windows.Forms.Label
    Friend WithEvents _label27Extra As System.Windows.Forms.Label
    Friend WithEvents _label28Extra As System.Windows.Forms.Label
    Friend WithEvents _label29Extra As System.Windows.Forms.Label
    Friend WithEvents _label30Extra As System.Windows.Forms.Label
    Friend WithEvents _label31Extra As System.Windows.Forms.Label
    ''' <summary>
    ''' Tabs 7 to 9 declare their start and end editors with letter suffixes (A and B), while the
    ''' earlier tabs mix lettered and numbered editors. Code that walks the tabs by name cannot
    ''' assume one naming pattern holds for every tab.
    ''' </summary>
    Friend WithEvents _tabPage8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' _endB7, _startB7, _endA7 and _startA7 carry a 7 but are declared after _tabPage8.
    ''' Declaration order does not decide which tab page holds them, and these fields are not
    ''' declared inside the run that starts at _tabPage7.
    ''' </summary>
    Friend WithEvents _endB7NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _startB7NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _endA7NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _startA7NumericEditor As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' _textEditor13, _textEditor14 and _textEditor15 appear once each, near the end of runs 7, 8
    ''' and 9. That matches the reversed order, where runs 1 to 6 open with an odd-numbered text
    ''' editor.
    ''' </summary>
    Friend WithEvents _textEditor13 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _searchButton15 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _label32Extra As System.Windows.Forms.Label
    Friend WithEvents _label33Extra As System.Windows.Forms.Label
    Friend WithEvents _label34Extra As System.Windows.Forms.Label
    Friend WithEvents _label35Extra As System.Windows.Forms.Label
    Friend WithEvents _label36Extra As System.Windows.Forms.Label
    Friend WithEvents _label37Extra As System.Windows.Forms.Label
    Friend WithEvents _label38Extra As System.Windows.Forms.Label
    Friend WithEvents _label39Extra As System.Windows.Forms.Label
    Friend WithEvents _label40Extra As System.Windows.Forms.Label
    Friend WithEvents _label41Extra As System.Windows.Forms.Label
    Friend WithEvents _label42Extra As System.Windows.Forms.Label
    Friend WithEvents _label43Extra As System.Windows.Forms.Label
    Friend WithEvents _label44Extra As System.Windows.Forms.Label
    Friend WithEvents _label45Extra As System.Windows.Forms.Label
    Friend WithEvents _label46Extra As System.Windows.Forms.Label
    Friend WithEvents _searchButton16 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _label47Extra As System.Windows.Forms.Label
    ''' <summary>
    ''' _optionEditor03 is declared inside the run for 8, as _optionEditor02 and _optionEditor04 are
    ''' inside the runs for 7 and 9.
    ''' </summary>
    Friend WithEvents _optionEditor03 As CapaUtil.TellaNoEditorOption
    Friend WithEvents _lineB8NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _lineA8NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _blockLines8NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _checkEditor10 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _fieldB8NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _fieldA8NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _separator8TextEditor As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' _checkEditor11 is declared just after _separator8TextEditor, and _checkEditor13 just after
    ''' _separator9TextEditor. In runs 1 to 6 the separators check comes before the separator editor
    ''' instead.
    ''' </summary>
    Friend WithEvents _checkEditor11 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _position8CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _endB8NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _startB8NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _endA8NumericEditor As CapaUtil.TellaNoEditorNumerico
    ''' <summary>
    ''' _numericEditor32 here and _numericEditor33 in run 9 follow the endA editor.
    ''' _startA7NumericEditor holds that same place in the run for 7.
    ''' </summary>
    Friend WithEvents _numericEditor32 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _textEditor14 As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _report8CheckEditor As CapaUtil.TellaNoEditorCheck
    ''' <summary>
    ''' _report8FileTextEditor follows the PascalCase-free underscore pattern. The editor for 7 that
    ''' pairs with the report check is FicheroRapport7TellaNoEditorTexto, so the three report file
    ''' editors do not share one name pattern.
    ''' </summary>
    Friend WithEvents _report8FileTextEditor As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' _tabPage9 is the last of the six page fields, numbered 4 to 9. The run for 9 declares its
    ''' report check and file editor right after it, at the start, while run 8 declares them at the
    ''' end.
    ''' </summary>
    Friend WithEvents _tabPage9 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents _report9CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _report9FileTextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _optionEditor04 As CapaUtil.TellaNoEditorOption
    Friend WithEvents _label48Extra As System.Windows.Forms.Label
    Friend WithEvents _searchButton17 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents _label49Extra As System.Windows.Forms.Label
    Friend WithEvents _lineB9NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _lineA9NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _blockLines9NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _checkEditor12 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _label50Extra As System.Windows.Forms.Label
    Friend WithEvents _label51Extra As System.Windows.Forms.Label
    Friend WithEvents _label52Extra As System.Windows.Forms.Label
    Friend WithEvents _label53Extra As System.Windows.Forms.Label
    Friend WithEvents _fieldB9NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _fieldA9NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _separator9TextEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents _checkEditor13 As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _label54Extra As System.Windows.Forms.Label
    Friend WithEvents _label55Extra As System.Windows.Forms.Label
    Friend WithEvents _label56Extra As System.Windows.Forms.Label
    Friend WithEvents _label57Extra As System.Windows.Forms.Label
    ''' <summary>
    ''' _position9CheckEditor and _position8CheckEditor are the only position checks in runs 7 to 9.
    ''' In these runs the check follows the separator editors, whereas in runs 1 to 6 it precedes
    ''' them.
    ''' </summary>
    Friend WithEvents _position9CheckEditor As CapaUtil.TellaNoEditorCheck
    Friend WithEvents _endB9NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _startB9NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _endA9NumericEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _numericEditor33 As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents _label58Extra As System.Windows.Forms.Label
    Friend WithEvents _label59Extra As System.Windows.Forms.Label
    Friend WithEvents _label60Extra As System.Windows.Forms.Label
    Friend WithEvents _label61Extra As System.Windows.Forms.Label
    Friend WithEvents _label62Extra As System.Windows.Forms.Label
    Friend WithEvents _textEditor15 As CapaUtil.TellaNoEditorTexto
    ''' <summary>
    ''' _searchButton18 is the last field in the list. Being declared last does not by itself set
    ''' its position on the form or its place in tab order.
    ''' </summary>
    Friend WithEvents _searchButton18 As CapaUtil.TellaNoBotonBuscador
End Class

' Turns the WinForms web browser control into a rich-text HTML editor. The constructor loads a
' fixed page whose embedded JavaScript helpers do selection, style and DOM work. Until
' DocumentCompleted fires, content, styles and scripts are only stored in fields;
' OnCargarDocumento then switches the body to editable, pushes the stored values into the page and
' attaches the DOM handlers. After that, formatting properties go through
' execCommand/queryCommandValue, and every edit raises ContenidoModificado followed by
' ActualizaEntornoGrafico. A tracked current paragraph or list item (_elementoActual) is re-picked
' by hit-testing after clicks and keystrokes, and most insertion methods act on it.
#Region "Imports"

Imports System.Text.RegularExpressions
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Security.Permissions

Imports System.Web.HttpUtility

Imports System.Collections.Generic
Imports CapaRecursos
Imports System.Runtime.InteropServices
Imports System.Drawing

#End Region

''' <summary>
''' Editor control that stays in "not initialized" mode until its generated page finishes loading.
''' _allowTags and _allowNewLines, set through Inicializar, change how paste, Enter, clicks and
''' paragraph marking behave.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class BdpWebBrowser
    Inherits System.Windows.Forms.WebBrowser

    ''' <summary>
    ''' When False, Ctrl+V pastes the clipboard as tag-stripped text and a failed
    ''' InsertarCampoAsociado does not fall back to inserting a new paragraph.
    ''' </summary>
    Private _allowTags As Boolean = True
    ''' <summary>
    ''' When False, Enter and Shift+Enter are swallowed, pasted text loses CR/LF characters, and the
    ''' current paragraph is not outlined in red.
    ''' </summary>
    Private _allowNewLines As Boolean = True

#Region "Constructor y dispose"
    Public Sub New()
        ' Navigation and dropping content onto the control are disabled and script errors are
        ' suppressed, so only the generated page below is ever shown.
        Me.WebBrowserShortcutsEnabled = True
        Me.AllowNavigation = False
        Me.AllowWebBrowserDrop = False
        Me.ScriptErrorsSuppressed = True

        Me.IsDefaultContextMenuEnabled = True
        ' Assigning DocumentText starts an asynchronous load; the helpers defined here can only be
        ' called through InvokeScript once DocumentCompleted has fired. The X-UA-Compatible meta
        ' requests IE8 document mode, and the helpers use IE's document.selection text-range
        ' model. The empty elements with ids user-style and user-scripts are the targets that
        ' ReplaceStyle and ReplaceJS overwrite. getSelectionStart measures the caret offset by
        ' pulling the range start back to the beginning of the document and subtracting the
        ' original length: a 3-character selection at offset 5 grows to 8 characters, and 8 - 3 =
        ' 5.
        Me.DocumentText = "<html><head>" +
            "<meta http-equiv='Content-Type' content='text/html; charset=UTF-8' />" +
            "<meta http-equiv=""X-UA-Compatible"" content=""IE=8""/>" +
            "<script type='text/javascript'>" +
            "" +
            " function SubstituirElemento(old, newElement)" +
            "{ " +
            " old.parentNode.replaceChild(newElement, old); " +
            "}" +
            "" +
            " function EliminarElemento(node)" +
            "{ " +
            " node.parentNode.removeChild(node); " +
            "}" +
            "" +
            "" +
            " function InsertStyle(id, newCss) {" +
            "var el = document.getElementById(id); if (el.styleSheet) el.styleSheet.cssText += newCss; else el.innerHTML += newCss;}" +
            "" +
            " function ReplaceStyle(id, newCss)" +
            "{ " +
            " var el = document.getElementById(id); if (el.styleSheet) el.styleSheet.cssText = newCss; else el.innerHTML = newCss; " +
            "}" +
            "" +
            " function ReplaceJS(id, newJS)" +
            "{ " +
            " newHeader = document.createElement('script'); " +
            " newHeader.setAttribute('type', 'text/javascript'); " +
            " newHeader.text = newJS; " +
            " SubstituirElemento(document.getElementById(id), newHeader); " +
            " newHeader.setAttribute('id', id); " +
            "}" +
            "" +
            " function ObtenerEstilos(element, style)" +
            "{ " +
            " var computedStyle; " +
            "  if (typeof element.currentStyle != 'undefined') " +
            "  computedStyle = element.currentStyle; " +
            " else " +
            "  computedStyle = document.defaultView.ObtenerEstilos(element, null); " +
            "  return style==null ? computedStyle : computedStyle[style]; " +
            "}" +
            " " +
            " function getCommandValue(commandId)" +
            "{" +
            " return document.queryCommandValue(commandId);" +
            "}" +
            " function getCommandEnabled(commandId)" +
            "{" +
            " return document.queryCommandEnabled(commandId); " +
            "}" +
            " function getSelectionStart()" +
            "{" +
            " var range=document.selection.createRange().duplicate();" +
            " var length=range.text.length;" +
            " range.moveStart('character', -0x7FFFFFFF);/*Move to the beginning*/" +
            " return range.text.length-length; " +
            "}" +
            " function setSelection(start, length)" +
            "{" +
            " var range=document.selection.createRange();" +
            " range.collapse(true);" +
            " range.moveStart('character', -0x7FFFFFFF);/*Move to the beginning*/" +
            " range.moveStart('character', start);" +
            " range.moveEnd('character', length);" +
            " range.select(); " +
            "}" +
            " function selectElement(element)" +
            "{" +
            " var range=document.selection.createRange();" +
            " range.moveToElementText(element);" +
            " range.select(); " +
            "}" +
            " function setSelectedHtml(html)" +
            "{" +
            " document.selection.createRange().pasteHTML(html); " +
            "}" +
            " function setSelectedText(text)" +
            "{" +
            " document.selection.createRange().text=text; " +
            "}" +
            " function expandSelection(type)" +
            "{" +
            " var rng = document.selection.createRange();" +
            " var res=rng.expand(type);" +
            " rng.select();" +
            " return res; " +
            "}" +
            " " +
            " var findRange;" +
            " function findString(text, settings, fromStart)" +
            "{" +
            " if (!fromStart && findRange!=null) " +
            " findRange.collapse(false); " +
            "else " +
            "  findRange=document.body.createTextRange(); " +
            " var strFound=findRange.findText(text, 1000000000, settings);" +
            " if (strFound) findRange.select(); else findRange=null;" +
            " return strFound; " +
            "}" +
            " " +
            " function desmarcarElementosMarcados () " +
            "{ var all = document.querySelectorAll('P, LI, DIV');" +
            " for (var i=0, max=all.length; i < max; i++) { " +
            "all[i].style.border = '1px solid transparent'; " +
            "}" +
            "}" +
            " function aplicarEstilos()" +
            " {" +
            " var all = document.getElementsByTagName('*');" +
            " for (var i=0, max=all.length; i < max; i++) {all[i].style.marginTop='0px'; all[i].style.marginBottom='0px';}" +
            " var allP = document.querySelectorAll('P, LI');" +
            " for (var i=0, max=allP.length; i < max; i++) {allP[i].style.lineHeight='1.4em'; allP[i].style.marginTop='5px'; allP[i].style.marginBottom='5px';}" +
            "}" +
            "</script>" +
            String.Format("<!--[if lt IE 8]><script type='text/javascript'>alert('{0}');</script><![endif]-->", Traducs.Traducs.Traduc(17624)) +
            "<style> html, body {height: 99%; margin: 0; padding: 0; } p { word-wrap: break-word;  white-space: normal !important;} * {line-height:1.4em;} </style>" +
            "<style id='user-style'></style>" +
            "<script type='text/javascript' id='user-scripts'></script>" +
            "</head></body></html>"

        ' At this point the initialized flag still has its default False value, so the setter only
        ' stores the empty string and does not call into the page.
        Me.Scripts = ""

        ' Cleared explicitly so that OnCargarDocumento's one-time setup runs on the first
        ' DocumentCompleted.
        _NavegadorInicializado = False
        ' Turns off the container-control style the base class would otherwise carry.
        Me.SetStyle(System.Windows.Forms.ControlStyles.ContainerControl, False)
    End Sub

    ''' <summary>
    ''' Sets the two behaviour flags. It can be called before or after load, because the flags are
    ''' read whenever keys, clicks and pastes are handled.
    ''' </summary>
    Public Sub Inicializar(ByVal allowTags As Boolean, ByVal allowNewLines As Boolean)
        _allowTags = allowTags
        _allowNewLines = allowNewLines
    End Sub

#End Region

#Region "Event: ContenidoModificado"

    ''' <summary>
    ''' Raised by OnContentChanged, which then also raises ActualizaEntornoGrafico.
    ''' </summary>
    Public Event ContenidoModificado As EventHandler
    ''' <summary>
    ''' Raised by OnUpdateUI after mouse-up, blur, Select(element), DocumentFocus and every content
    ''' change, so toolbars can re-read the formatting properties.
    ''' </summary>
    Public Event ActualizaEntornoGrafico As EventHandler


#End Region

#Region "Events: Comandos extra"

    ''' <summary>
    ''' The constructor sets this to True.
    ''' </summary>
    <DefaultValue(False)> _
    Public Property IsDefaultContextMenuEnabled As Boolean

    ''' <summary>
    ''' Raised from PreviewKeyDown when the key data is exactly F5.
    ''' </summary>
    Public Event GuardarContenido()
    ''' <summary>
    ''' Raised from DocumentKeyDown when Escape is pressed, after the key has been marked handled.
    ''' </summary>
    Public Event Salir()
    ''' <summary>
    ''' Raised from PreviewKeyDown when the key data is exactly F1.
    ''' </summary>
    Public Event MostrarAyuda()

#End Region

#Region "Propiedades públicas"

    ''' <summary>
    ''' Set once by OnCargarDocumento. Until then the content, style and script setters only buffer
    ''' their values.
    ''' </summary>
    Private _NavegadorInicializado As Boolean
    Public ReadOnly Property NavegadorInicializado As Boolean
        Get
            Return _NavegadorInicializado
        End Get
    End Property
    ''' <summary>
    ''' Backing value kept even before a body exists. OnCargarDocumento assigns True, which writes
    ''' the attribute into the loaded page.
    ''' </summary>
    Private _ContenidoEditable As Boolean
    Public Property ContenidoEditable As Boolean
        Get
            Return _ContenidoEditable
        End Get
        Set(ByVal value As Boolean)
            _ContenidoEditable = value
            ' Before the page has loaded there is no body, so only the field changes.
            If Document.Body IsNot Nothing Then
                Document.Body.SetAttribute("contentEditable", If(_ContenidoEditable, "true", "false"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reading returns the live body markup after load and the buffered _body before it. Writing
    ''' after load replaces the body and raises the change events.
    ''' </summary>
    Public Property BodyHTML As String
        Get
            ' Margins are normalised and the red marker border is reset to transparent before the
            ' markup is read, so the marker colour does not end up in the returned HTML.
            _aplicarEstilos()
            _desmarcarElementosMarcados()
            If Not Me.NavegadorInicializado Then Return _body
            Return Document.Body.InnerHtml
        End Get
        Set(ByVal value As String)
            ' Null becomes an empty string for the live DOM, while the unloaded branch below
            ' stores the raw value, which can be Nothing.
            Dim strValue As String = If(String.IsNullOrEmpty(value), String.Empty, value)

            If Me.NavegadorInicializado Then
                SetInnerHtml(Document.Body, strValue)
                OnContentChanged(Me, EventArgs.Empty)

                ' Re-picking the current element after the body has been replaced depends on the
                ' caret position, and any failure there is ignored so that the assignment itself
                ' still succeeds.
                Try
                    _seleccionElementoActualSegunPosicionDelCursor()
                Catch ex As Exception

                End Try
            Else
                _body = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Thin wrapper over InnerHtml that BodyHTML and the HTML setter's fallback path use.
    ''' </summary>
    Public Sub SetInnerHtml(ByVal element As HtmlElement, ByVal html As String)
        Dim nuevoHtml As String = html
        element.InnerHtml = nuevoHtml
    End Sub

    ''' <summary>
    ''' Holds the body assigned before load. OnCargarDocumento copies it into the page and then sets
    ''' it to Nothing.
    ''' </summary>
    Protected _body As String = ""

    ''' <summary>
    ''' Script text kept so it can be injected at load. After load the setter replaces the
    ''' user-scripts element right away.
    ''' </summary>
    Protected _scripts As String
    <Editor("System.ComponentModel.Design.MultilineStringEditor, System.Design, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", GetType(UITypeEditor))> _
    Public Property Scripts As String
        Get
            Return _scripts
        End Get
        Set(ByVal value As String)
            _scripts = value
            If Me.NavegadorInicializado Then
                ' ReplaceJS builds a new script element with the text and swaps it in for the old
                ' one under the same id, so the browser runs the new code.
                Me.Document.InvokeScript("ReplaceJS", New Object() {"user-scripts", value})
            End If
        End Set
    End Property

    ''' <summary>
    ''' CSS text shared by SetInitialStyles and Style. A non-empty value is pushed into user-style
    ''' at load.
    ''' </summary>
    Protected _style As String
    ''' <summary>
    ''' Only stores the CSS, even after load. It reaches the page on the next load-time setup or
    ''' through the Style setter.
    ''' </summary>
    Public Sub SetInitialStyles(ByVal style As String)
        _style = style
    End Sub

    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property Style As String
        Get
            Return _style
        End Get
        Set(ByVal value As String)
            _style = value
            If Me.NavegadorInicializado Then
                ' ReplaceStyle overwrites the whole user-style sheet (styleSheet.cssText in IE),
                ' so the previous CSS does not accumulate.
                Me.Document.InvokeScript("ReplaceStyle", New Object() {"user-style", value})
            End If
        End Set
    End Property

#End Region

#Region "Composicion de documento"

    ''' <summary>
    ''' Runs on every DocumentCompleted, but the guard lets the setup run once. The flag is set
    ''' first so the setters below push into the DOM instead of buffering.
    ''' </summary>
    Protected Sub OnCargarDocumento(ByVal sender As Object, ByVal webBrowserDocumentCompletedEventArgs As WebBrowserDocumentCompletedEventArgs) Handles Me.DocumentCompleted
        If Not Me.NavegadorInicializado Then
            _NavegadorInicializado = True

            'Contenido editable
            Me.ContenidoEditable = True
            ' Moves the buffered body into the page. Because the flag is already True, this goes
            ' through SetInnerHtml and raises the change events.
            Me.BodyHTML = _body
            If Not String.IsNullOrEmpty(_style) Then _
               Me.Style = _style

            If Not String.IsNullOrEmpty(_scripts) Then _
                Me.Scripts = _scripts

            ' noWrap is set to false so that text in the body wraps.
            Document.Body.SetAttribute("noWrap", "false")

            'Eventos estado
            Me.Document.AttachEventHandler("onmouseup", AddressOf Me.OnUpdateUI)
            Me.Document.AttachEventHandler("onblur", AddressOf Me.OnUpdateUI)
            Me.Document.AttachEventHandler("onkeyup", AddressOf Me.OnDocumentKeyUp)
            Me.Document.AttachEventHandler("onkeypress", AddressOf Me.OnContentChanged)
            Me.Document.AttachEventHandler("ondrop", AddressOf Me.OnContentChanged)
            Me.Document.AttachEventHandler("oncut", AddressOf Me.OnContentChanged)
            Me.Document.AttachEventHandler("onpaste", AddressOf Me.OnContentChanged)
            If Document.Body IsNot Nothing Then
                ' KeyDown drives the shortcut handling and MouseDown tracks the clicked paragraph.
                ' Both are attached to the body element, not the document.
                AddHandler Document.Body.KeyDown, New HtmlElementEventHandler(AddressOf DocumentKeyDown)
                AddHandler Document.Body.MouseDown, New HtmlElementEventHandler(AddressOf DocumentClick)
            End If

            ' One initial change notification lets listeners read the loaded content and
            ' formatting state.
            OnContentChanged(Me, EventArgs.Empty)
            ' The buffer is released because BodyHTML now reads from the DOM.
            _body = Nothing
        End If
    End Sub
#End Region

#Region "Elementos"

    ''' <summary>
    ''' Passes straight through to the base Anchor.
    ''' </summary>
    Public Shadows Property Anchor As System.Windows.Forms.AnchorStyles
        Get
            Return MyBase.Anchor
        End Get
        Set(ByVal value As System.Windows.Forms.AnchorStyles)
            MyBase.Anchor = value
        End Set
    End Property

    ''' <summary>
    ''' DOM replacement is done in script, since HtmlElement has no replace method. The underlying
    ''' DomElement objects are passed to the JavaScript helper.
    ''' </summary>
    Public Sub SubstituirElemento(ByVal original As HtmlElement, ByVal replacement As HtmlElement)
        Document.InvokeScript("SubstituirElemento", New Object() {original.DomElement, replacement.DomElement})
    End Sub

    Public Sub RemoveElement(ByVal element As HtmlElement)
        Document.InvokeScript("EliminarElemento", New Object() {element.DomElement})
    End Sub

    ''' <summary>
    ''' Returns IE's currentStyle object when style is Nothing, or one named property of it
    ''' otherwise.
    ''' </summary>
    Public Function ObtenerEstilos(ByVal element As HtmlElement, Optional ByVal style As String = Nothing) As Object
        Return Document.InvokeScript("ObtenerEstilos", New Object() {element.DomElement, style})
    End Function
#End Region


#Region "Selección (elemento actual y selección de texto)"

    ''' <summary>
    ''' Resolves the element to act on. It first tries the selection object returned by script; if
    ''' that yields nothing it uses the tracked _elementoActual, and finally the document's active
    ''' element.
    ''' </summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ElementoActual As HtmlElement
        Get
            Dim selection As Object = EjecutarJS("document.getSelection()")
            If selection IsNot Nothing Then
                ' FindElementByDomObject maps the COM selection object back to a managed
                ' HtmlElement. When no match is found the active element is used instead.
                Dim element As HtmlElement = FindElementByDomObject(selection)
                If element Is Nothing Then
                    Return Document.ActiveElement
                Else
                    Return element
                End If
            ElseIf _elementoActual IsNot Nothing Then
                Return _elementoActual
            Else
                Return Document.ActiveElement
            End If
        End Get
    End Property

    ''' <summary>
    ''' Selects a character range. After the first attempt, if the measured start differs from the
    ''' request, the start is stepped back until the measured start is no longer past the requested
    ''' one, with at most 1000 tries.
    ''' </summary>
    Public Sub [Select](ByVal start As Integer, ByVal lenght As Integer)
        Document.InvokeScript("setSelection", New Object() {start, lenght})
        If Me.SelectionStart <> start Then
            Dim cont As Integer = 0
            ' Worked example: asking for start 10 and measuring 14 gives step_length = max(14 - 10
            ' - 2, 1) = 2. The loop then tries offsets 8, 7, 6 and so on, widening by one each
            ' pass.
            Dim step_length As Integer = Math.Max(Me.SelectionStart - start - 2, 1)
            While Me.SelectionStart > start
                Document.InvokeScript("setSelection", New Object() {start - step_length, lenght})
                ' The loop stops after 1000 attempts, so a start it can never reach cannot hang
                ' the UI thread.
                If Threading.Interlocked.Increment(cont) > 1000 Then Exit While
                step_length += 1
            End While
            ' If the loop ran, start - step_length + 1 is the offset of its last call, so the same
            ' offset is selected again while Length still differs from the requested length.
            If Me.Length <> lenght Then
                Document.InvokeScript("setSelection", New Object() {start - step_length + 1, lenght})
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selects the whole text of an element. The tracked element is cleared so that ElementoActual
    ''' resolves from the new selection.
    ''' </summary>
    Public Sub [Select](ByVal element As HtmlElement)
        Document.InvokeScript("selectElement", New Object() {element.DomElement})
        _elementoActual = Nothing
        OnUpdateUI(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Last paragraph or list item found by hit-testing. Clicks, key-up and insertions update it,
    ''' and many members read it without a null check.
    ''' </summary>
    Dim _elementoActual As HtmlElement

    ''' <summary>
    ''' Only the left button is handled. The element under the mouse becomes current, and
    ''' e.ReturnValue is set to False at the end.
    ''' </summary>
    Private Sub DocumentClick(ByVal sender As Object, ByVal e As HtmlElementEventArgs)

        If e.MouseButtonsPressed <> MouseButtons.Left Then Exit Sub
        Dim p As Point = e.MousePosition

        _seleccionElementoActualPorPunto(p)

        ' When the hit element is not a P and is empty, and new lines are allowed, Enter and then
        ' Backspace are sent through SendKeys and the current element is re-picked from the caret.
        If _elementoActual.TagName <> "P" AndAlso _
           (_elementoActual.InnerHtml Is Nothing OrElse _
            _elementoActual.InnerHtml = "") Then
            If _allowNewLines Then
                SendKeys.Send("{ENTER}")
                SendKeys.Send("{BACKSPACE}")
                _seleccionElementoActualSegunPosicionDelCursor()
            End If
        End If

        e.ReturnValue = False
    End Sub

    ''' <summary>
    ''' Win32 call that fills pt with the caret position in the client coordinates of the window
    ''' that owns the caret.
    ''' </summary>
    <DllImport("user32.dll")> _
    Public Shared Function GetCaretPos(ByRef pt As System.Drawing.Point) As Boolean

    End Function

    ''' <summary>
    ''' Hit-tests at the caret position moved 10 pixels to the right.
    ''' </summary>
    Private Sub _seleccionElementoActualSegunPosicionDelCursor()
        Dim p As Point
        GetCaretPos(p)
        p.X += 10
        _seleccionElementoActualPorPunto(p)
    End Sub

    ''' <summary>
    ''' Resets inline margins and red borders, finds the element at the point, and climbs to the
    ''' nearest P or, failing that, LI. A Y of 0 is changed to 7 before the hit test. When new lines
    ''' are allowed, the container found is outlined in red.
    ''' </summary>
    Private Sub _seleccionElementoActualPorPunto(ByVal screenPoint As Point)
        If screenPoint.Y = 0 Then screenPoint.Y = 7

        _aplicarEstilos()
        _desmarcarElementosMarcados()

        _elementoActual = Document.GetElementFromPoint(screenPoint)

        ' P is preferred over LI, so a P inside an LI wins. If neither is found, the raw hit
        ' element stays as the current one.
        Dim element As HtmlElement = _findParentContainer("P", _elementoActual)
        If element Is Nothing Then
            element = _findParentContainer("LI", _elementoActual)
        End If

        If element IsNot Nothing Then
            _elementoActual = element
            If _allowNewLines Then
                Dim gen As New StyleGenerator
                ' StyleGenerator parses the existing inline style and sets only the border, so the
                ' element's other inline rules are kept.
                gen.ParseStyleString(_elementoActual.Style)
                gen.SetStyle("border", "1px solid red")
                _elementoActual.Style = gen.GetStyleString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Walks up the ancestors looking for tagParent, compared case-insensitively. The walk stops
    ''' with Nothing at HTML, BODY or HEADER, or when the next parent is HTML or BODY. Example: SPAN
    ''' inside P inside BODY with "P" returns the P, but a SPAN directly under BODY returns Nothing.
    ''' </summary>
    Private Function _findParentContainer(ByVal tagParent As String, ByVal element As HtmlElement) As HtmlElement
        If element Is Nothing Then Return Nothing
        If LCase(element.TagName) = LCase(tagParent) Then Return element
        If element.TagName = "HTML" Then Return Nothing
        If element.TagName = "BODY" Then Return Nothing
        If element.TagName = "HEADER" Then Return Nothing
        If element.Parent IsNot Nothing AndAlso _
           element.Parent.TagName = "HTML" Then Return Nothing
        If element.Parent IsNot Nothing AndAlso _
           element.Parent.TagName = "BODY" Then Return Nothing
        If element.Parent IsNot Nothing AndAlso _
           LCase(element.Parent.TagName) = LCase(tagParent) Then Return element.Parent
        Return _findParentContainer(tagParent, element.Parent)
    End Function

    ''' <summary>
    ''' The script sets a transparent 1px border on every P, LI and DIV. Keeping the width avoids a
    ''' layout shift when the red marker is removed.
    ''' </summary>
    Private Sub _desmarcarElementosMarcados()
        Document.InvokeScript("desmarcarElementosMarcados")
    End Sub

    ''' <summary>
    ''' The script sets every element's vertical margins to 0 and gives P and LI a 5px margin and
    ''' 1.4em line height. An empty current P or LI also has its padding reset to 0.
    ''' </summary>
    Private Sub _aplicarEstilos()
        Document.InvokeScript("aplicarEstilos")
        If _elementoActual Is Nothing Then
            Exit Sub
        End If

        If _elementoActual.TagName = "P" OrElse _
           _elementoActual.TagName = "LI" Then
            If _elementoActual.InnerHtml Is Nothing OrElse _
               _elementoActual.InnerHtml = "" Then
                Dim gen As New StyleGenerator
                gen.ParseStyleString(_elementoActual.Style)
                gen.SetStyle("padding-top", "0px")
                gen.SetStyle("padding-bottom", "0px")
                _elementoActual.Style = gen.GetStyleString
            End If
        End If

    End Sub


#End Region

#Region "Formato"

    ''' <summary>
    ''' Reads or replaces the selected markup through IE's selection range. If the range call
    ''' throws, it falls back to the active element's inner HTML.
    ''' </summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property HTML As String
        Get
            Try
                Dim range As Object = EjecutarJS("document.selection.createRange().htmlText")
                Return If(range Is Nothing, String.Empty, DirectCast(range, String))
            Catch
                Return Document.ActiveElement.InnerHtml
            End Try
        End Get
        Set(ByVal value As String)
            Try
                Document.InvokeScript("setSelectedHtml", New Object() {value})
            Catch
                SetInnerHtml(Document.ActiveElement, value)
            End Try
            ' Raised on both paths, including the fallback that replaces the active element's
            ' content.
            OnContentChanged(Me, EventArgs.Empty)
        End Set
    End Property

    ''' <summary>
    ''' If the script returns Nothing, calling ToString throws and the catch returns the active
    ''' element's InnerText.
    ''' </summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property PlainText As String
        Get
            Try
                Return EjecutarJS("document.selection.createRange().text").ToString
            Catch
                Return Document.ActiveElement.InnerText
            End Try
        End Get
        Set(ByVal value As String)
            Document.InvokeScript("setSelectedText", New Object() {value})
            OnContentChanged(Me, EventArgs.Empty)
        End Set
    End Property

    ''' <summary>
    ''' Builds a Font from the selection's face and mapped point size, using the default font size
    ''' when FontSize reports 0. Setting it applies the name, size, bold, italic and underline one
    ''' after another, and each command raises its own change events.
    ''' </summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property FontType As Font
        Get
            Dim size As Integer = FontSize
            Return New Font(FontName, If(size > 0, CSng(size), DefaultFont.SizeInPoints))
        End Get
        Set(ByVal value As Font)
            FontName = value.Name
            FontSize = CInt(value.SizeInPoints)
            Bold = value.Bold
            Italic = value.Italic
            Underline = value.Underline
        End Set
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property FontName As String
        Get
            Try
                ' The quotes that queryCommandValue may put around the face name are trimmed.
                Return ConsultarValorPorWebBrowserCommand("FontName").ToString().Trim(""""c)
            Catch
                Dim f As Object = ConsultarValorPorWebBrowserCommand("FontName")
                Return If(f Is Nothing, String.Empty, f.ToString())
            End Try
        End Get
        Set(ByVal value As String)
            EjecutarWebBrowserCommand("FontName", False, value)
        End Set
    End Property

    ''' <summary>
    ''' Converts between point sizes and the seven HTML font sizes. Reading returns 0 when the HTML
    ''' size is outside 1 to 7, for example when it comes back as DBNull.
    ''' </summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property FontSize As Integer
        Get
            Select Case HtmlFontSize
                Case 1 : Return 8
                Case 2 : Return 10
                Case 3 : Return 12
                Case 4 : Return 18
                Case 5 : Return 24
                Case 6 : Return 36
                Case 7 : Return 48
                Case Else : Return 0
            End Select
        End Get
        Set(ByVal value As Integer)
            ' Each requested size is rounded up to the next HTML step. For example, 14 pt gives 4
            ' (18 pt), 8 pt or less gives 1, and anything above 36 pt gives 7.
            If (value <= 8) Then
                HtmlFontSize = 1
            Else
                If (value <= 10) Then
                    HtmlFontSize = 2
                Else
                    If (value <= 12) Then
                        HtmlFontSize = 3
                    Else
                        If (value <= 18) Then
                            HtmlFontSize = 4
                        Else
                            If (value <= 24) Then
                                HtmlFontSize = 5
                            Else
                                If (value <= 36) Then
                                    HtmlFontSize = 6
                                Else
                                    HtmlFontSize = 7
                                End If
                            End If
                        End If
                    End If
                End If
            End If

        End Set
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property HtmlFontSize As Integer
        Get
            Dim fontsize As Object = ConsultarValorPorWebBrowserCommand("FontSize")
            ' A DBNull command value is reported as 0, which FontSize then maps to 0.
            If TypeOf fontsize Is DBNull Then Return 0
            Return Convert.ToInt32(fontsize)
        End Get
        Set(ByVal value As Integer)
            EjecutarWebBrowserCommand("FontSize", False, value)
        End Set
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property Bold As Boolean
        Get
            Return IsChecked("Bold")
        End Get
        Set(ByVal value As Boolean)
            ' Bold is a toggle command, so it only runs when the current state differs. Running it
            ' when already in the requested state would flip the state back. Italic, Underline,
            ' sub/superscript and the list properties below follow the same rule.
            If Bold <> value Then EjecutarWebBrowserCommand("Bold", False, Nothing)
        End Set
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property Italic As Boolean
        Get
            Return IsChecked("Italic")
        End Get
        Set(ByVal value As Boolean)
            If Italic <> value Then EjecutarWebBrowserCommand("Italic", False, Nothing)
        End Set
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property Underline As Boolean
        Get
            Return IsChecked("Underline")
        End Get
        Set(ByVal value As Boolean)
            If Underline <> value Then EjecutarWebBrowserCommand("Underline", False, Nothing)
        End Set
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property Subscript As Boolean
        Get
            Return IsChecked("Subscript")
        End Get
        Set(ByVal value As Boolean)
            If Me.Subscript <> value Then EjecutarWebBrowserCommand("Subscript", False, Nothing)
        End Set
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property Superscript As Boolean
        Get
            Return IsChecked("Superscript")
        End Get
        Set(ByVal value As Boolean)
            If Superscript <> value Then EjecutarWebBrowserCommand("Superscript", False, Nothing)
        End Set
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property ActivarListaDesordenada As Boolean
        Get
            Return IsChecked("InsertUnorderedList")
        End Get
        Set(ByVal value As Boolean)
            If ActivarListaDesordenada <> value Then EjecutarWebBrowserCommand("InsertUnorderedList", False, Nothing)
        End Set
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property ActivarListaOrdenada As Boolean
        Get
            Return IsChecked("InsertOrderedList")
        End Get
        Set(ByVal value As Boolean)
            If ActivarListaOrdenada <> value Then EjecutarWebBrowserCommand("InsertOrderedList", False, Nothing)
        End Set
    End Property


    ''' <summary>
    ''' queryCommandValue returns an OLE BGR integer, which FromOle converts. If the alpha is 0 it
    ''' is forced to 255. Any failure, such as a non-integer value, returns Color.Empty.
    ''' </summary>
    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property FontColor As Color
        Get
            Try
                Dim colorOle As Color = System.Drawing.ColorTranslator.FromOle(CType(ConsultarValorPorWebBrowserCommand("ForeColor"), Integer))
                Return Color.FromArgb(If(colorOle.A <> 0, CInt(colorOle.A), 255), colorOle)
            Catch
                Return Color.Empty
            End Try
        End Get
        Set(ByVal value As Color)
            ' ToHtml produces a name for named colours and #RRGGBB otherwise. For example,
            ' FromArgb(255, 0, 0) becomes "#FF0000".
            EjecutarWebBrowserCommand("ForeColor", False, System.Drawing.ColorTranslator.ToHtml(value))
        End Set
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property BackgroundColor As Color
        Get
            Try
                Dim colorOle As Color = System.Drawing.ColorTranslator.FromOle(CType(ConsultarValorPorWebBrowserCommand("BackColor"), Integer))
                Return Color.FromArgb(If(colorOle.A <> 0, CInt(colorOle.A), 255), colorOle)
            Catch
                Return Color.Empty
            End Try
        End Get
        Set(ByVal value As Color)
            EjecutarWebBrowserCommand("BackColor", False, System.Drawing.ColorTranslator.ToHtml(value))
        End Set
    End Property


    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Property TextAlign As Align
        Get
            ' Right, centre and full justification are checked in that order. When none of them is
            ' active the result is Left.
            If IsChecked("JustifyRight") Then Return Align.Right
            If IsChecked("JustifyCenter") Then Return Align.Center
            If IsChecked("JustifyFull") Then Return Align.Justify
            Return Align.Left
        End Get
        Set(ByVal value As Align)
            Select Case value
                Case Align.Left : EjecutarWebBrowserCommand("JustifyLeft", False, Nothing)
                Case Align.Center : EjecutarWebBrowserCommand("JustifyCenter", False, Nothing)
                Case Align.Right : EjecutarWebBrowserCommand("JustifyRight", False, Nothing)
                Case Align.Justify : EjecutarWebBrowserCommand("JustifyFull", False, Nothing)
            End Select
        End Set
    End Property


#Region "Selection"

    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property SelectionStart As Integer
        Get
            Try
                ' InvokeScript of getSelectionStart returns the offset computed in script. The
                ' result is 0 when there is no document or a null reference occurs.
                Return If(Document Is Nothing, 0, CInt(Document.InvokeScript("getSelectionStart")))
            Catch ex As NullReferenceException
                Return 0
            End Try
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Length As Integer
        Get
            ' Length of the selected plain text, which Select(start, length) uses to check the
            ' applied length.
            Return PlainText.Length
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public Overrides ReadOnly Property Focused As Boolean
        Get
            ' Always reports False, whatever the actual focus.
            Return False
        End Get
    End Property

#End Region


    Public ReadOnly Property TextLength As Integer
        Get
            Return Me.Text.Length
        End Get
    End Property

    ''' <summary>
    ''' CanUndo and CanRedo ask queryCommandEnabled, and IsEnabled turns any script failure into
    ''' False.
    ''' </summary>
    Public ReadOnly Property CanUndo As Boolean
        Get
            Return Me.IsEnabled("Undo")
        End Get

    End Property

    Public ReadOnly Property CanRedo As Boolean
        Get
            Return Me.IsEnabled("Redo")
        End Get

    End Property

    ''' <summary>
    ''' Focuses the control and then its document, so typing goes into the editable body, and
    ''' refreshes the UI state.
    ''' </summary>
    Public Function DocumentFocus() As Boolean
        Me.Focus()
        Me.Document.Focus()

        OnUpdateUI(Me, EventArgs.Empty)
        Return True

    End Function

    ''' <summary>
    ''' HR gets special handling: it goes inside an empty current P, or otherwise into a new P added
    ''' after the current element (or to the body), with 7px vertical padding. Any other tag is
    ''' created with the optional inner HTML and inserted after ElementoActual. Any exception
    ''' returns Nothing.
    ''' </summary>
    Public Function InsertarHtml(ByVal TAG As String, ByVal html As String) As HtmlElement
        Try
            If LCase(TAG) = "hr" Then
                Dim element As HtmlElement = Document.CreateElement(TAG)

                ' The check reads the field _elementoActual, while the insertion uses the
                ' ElementoActual property, which resolves from the live selection first.
                If _elementoActual.OuterHtml.Trim.StartsWith("<p") OrElse ElementoActual.OuterHtml.Trim.StartsWith("<P") Then
                    If ElementoActual.InnerHtml Is Nothing OrElse _
                        ElementoActual.InnerHtml = "" Then
                        ElementoActual.InsertAdjacentElement(HtmlElementInsertionOrientation.BeforeEnd, element)
                        Dim gen As New StyleGenerator
                        gen.ParseStyleString(element.Parent.Style)
                        gen.SetStyle("padding-top", "7px")
                        gen.SetStyle("padding-bottom", "7px")
                        element.Parent.Style = gen.GetStyleString
                        _seleccionElementoActualSegunPosicionDelCursor()
                        Return element
                    End If
                End If

                Dim parraph As HtmlElement = Document.CreateElement("p")
                parraph.AppendChild(element)

                ' When the current element is the body itself there is no "after" position inside
                ' the document, so the paragraph is appended to the body.
                If _elementoActual.OuterHtml.Trim.StartsWith("<BODY") Then
                    Document.Body.AppendChild(parraph)
                Else
                    ElementoActual.InsertAdjacentElement(HtmlElementInsertionOrientation.AfterEnd, parraph)
                End If

                Dim gen2 As New StyleGenerator
                gen2.ParseStyleString(element.Parent.Style)
                gen2.SetStyle("padding-top", "7px")
                gen2.SetStyle("padding-bottom", "7px")
                element.Parent.Style = gen2.GetStyleString
                _seleccionElementoActualSegunPosicionDelCursor()

                Return element
            End If

            Dim elemento As HtmlElement = Document.CreateElement(TAG)
            If html IsNot Nothing AndAlso html <> "" Then
                elemento.InnerHtml = html
            End If
            ElementoActual.InsertAdjacentElement(HtmlElementInsertionOrientation.AfterEnd, elemento)

            Return elemento
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Appends a new element as the last child of ElementoActual, with inner HTML set only when
    ''' html is non-empty.
    ''' </summary>
    Public Sub InsertarHtmlDentroDeElementoActual(ByVal TAG As String, ByVal html As String)
        Dim elemento As HtmlElement = Document.CreateElement(TAG)
        If html IsNot Nothing AndAlso html <> "" Then
            elemento.InnerHtml = html
        End If
        ElementoActual.AppendChild(elemento)
    End Sub

    ''' <summary>
    ''' Appends html to the current element's content, which is taken by slicing its OuterHtml
    ''' between the first "&gt;" and the last "&lt;/". When the current element is the body, a new P
    ''' is appended instead.
    ''' </summary>
    Public Sub InsertarCampoAsociado(ByVal html As String)
        Try
            If (_elementoActual.OuterHtml.Trim())(0) = "<" Then

                If _elementoActual.OuterHtml.Trim.StartsWith("<BODY") Then
                    Dim parraph As HtmlElement = Document.CreateElement("P")
                    parraph.InnerHtml = html
                    Document.Body.AppendChild(parraph)
                    Exit Sub
                End If

                Dim inicio As String = "<"
                Dim fin As String = ">"
                Dim final As String = "</"

                Dim inicio_indice_abre As Integer = _elementoActual.OuterHtml.IndexOf(inicio)
                Dim cierra_indice As Integer = _elementoActual.OuterHtml.IndexOf(fin)
                Dim final_indice_apertura As Integer = _elementoActual.OuterHtml.LastIndexOf(final)

                ' Example: for "<P class=x>abc</P>", '>' is at index 10, so the opening tag has
                ' length 1 + 9 + 1 = 11 and An_inicio is "<P class=x>". The last "</" is at index
                ' 14, so An_final is "</P>" (18 - 14 = 4 characters).
                Dim inicio_longitud As Integer = cierra_indice - inicio_indice_abre - 1
                Dim inicio_completo_longitud As Integer = inicio.Length + inicio_longitud + fin.Length
                Dim final_longitud As Integer = _elementoActual.OuterHtml.Length - final_indice_apertura

                Dim An_inicio As String = Mid(_elementoActual.OuterHtml, inicio_indice_abre + 1, inicio_completo_longitud)
                Dim An_final As String = Mid(_elementoActual.OuterHtml, final_indice_apertura + 1, final_longitud)

                Dim abre_index_inicio As Integer = _elementoActual.OuterHtml.IndexOf(An_inicio) + inicio_completo_longitud
                Dim cierra_index_inicio As Integer = _elementoActual.OuterHtml.LastIndexOf(An_final) - abre_index_inicio

                ' Continuing the example, the body starts at 11 and runs for 14 - 11 = 3
                ' characters, giving "abc", so InnerHtml becomes "abc" followed by html. Mid is
                ' 1-based, hence the + 1.
                Dim body As String = Mid(_elementoActual.OuterHtml, abre_index_inicio + 1, cierra_index_inicio)

                _elementoActual.InnerHtml = String.Format("{0}{1}", body, html)
            Else
                InsertarHtml("P", html)
            End If
            _seleccionElementoActualSegunPosicionDelCursor()
        Catch ex As Exception
            ' The fallback inserts a new paragraph only when tags are allowed, and a second
            ' failure is ignored.
            Try
                If _allowTags Then
                    InsertarHtml("P", html)
                End If
            Catch ex2 As Exception
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' After appending html, only bare "&lt;p&gt;" and "&lt;/p&gt;" in either case are turned into
    ''' span tags. A tag with attributes, such as "&lt;p class=a&gt;", is left as it is.
    ''' </summary>
    Public Sub InsertarHtmlEnElementoActual_CambiaParrafosPorSpans(ByVal html As String)
        ElementoActual.InnerHtml += html

        ElementoActual.InnerHtml = ElementoActual.InnerHtml.Replace("<p>", "<span>") _
                                                           .Replace("<P>", "<span>") _
                                                           .Replace("</p>", "</span>") _
                                                           .Replace("</P>", "</span>")

    End Sub

    Public Sub InsertarEnlace()
        ' showUI = True makes the browser show its own link dialog.
        EjecutarWebBrowserCommand("CreateLink", True, Nothing)
    End Sub

    Public Overridable Sub Copiar()
        EjecutarWebBrowserCommand("Copy", False, Nothing)
    End Sub

    ''' <summary>
    ''' The document's ExecCommand is called directly for SelectAll and Unselect, so only the copy
    ''' step goes through EjecutarWebBrowserCommand and raises change events.
    ''' </summary>
    Public Sub CopiarSeleccionandoTodo()
        Document.ExecCommand("SelectAll", False, Nothing)
        Copiar()
        Document.ExecCommand("Unselect", True, Nothing)
    End Sub

    Public Overridable Sub Cortar()

        EjecutarWebBrowserCommand("Cut", False, Nothing)
    End Sub

    Public Overridable Sub Pegar()
        EjecutarWebBrowserCommand("Paste", False, Nothing)
    End Sub

    Public Sub Tab()
        EjecutarWebBrowserCommand("Indent", False, Nothing)
    End Sub

    Public Sub UnTab()
        EjecutarWebBrowserCommand("Outdent", False, Nothing)
    End Sub

    Public Sub LimpiarFormato()
        EjecutarWebBrowserCommand("RemoveFormat", False, Nothing)
    End Sub

    Public Sub SeleccionarTodo()
        EjecutarWebBrowserCommand("SelectAll", False, Nothing)
    End Sub

    Public Sub EliminarSeleccion()
        EjecutarWebBrowserCommand("Delete", False, Nothing)
    End Sub


    Public Function GetElementsByTagName(ByVal tagName As String) As HtmlElementCollection
        Return Document.GetElementsByTagName(tagName)
    End Function

    Public Function GetElementById(ByVal id As String) As HtmlElement
        Return Document.GetElementById(id)
    End Function

    ''' <summary>
    ''' Compares the whole class attribute exactly, so an element with class "a b" does not match
    ''' "a". The scan visits every element in the document.
    ''' </summary>
    Public Function GetElementsByClassName(ByVal className As String) As HtmlElement()
        Dim list As New List(Of HtmlElement)
        For Each element As HtmlElement In Document.All
            If element.GetAttribute("class") = className Then
                list.Add(element)
            End If
        Next
        Return list.ToArray()
    End Function


#Region "Funciones auxiliares para el manejo de errores"

    ''' <summary>
    ''' Maps a COM DOM object back to an HtmlElement by trying cheap lookups first: the body class
    ''' name, a hit test at the object's offsetLeft/offsetTop, and a scan of elements with the same
    ''' tag name. Only then does it fall back to scanning every element. Each match is by reference
    ''' identity, and Nothing is returned when none matches.
    ''' </summary>
    Public Function FindElementByDomObject(ByVal o As Object) As HtmlElement
        Dim t As Type = o.GetType
        Try
            If t.Name = "HTMLBodyClass" Then Return Document.Body
        Catch : End Try

        Try
            ' offsetLeft and offsetTop are relative to the offsetParent, so the hit test only
            ' helps when that point happens to hit this same object, which the identity check
            ' confirms.
            Dim x As Integer = CInt(t.GetProperty("offsetLeft").GetValue(o, Nothing))
            Dim y As Integer = CInt(t.GetProperty("offsetTop").GetValue(o, Nothing))

            Dim x_el As HtmlElement = Document.GetElementFromPoint(New Point(x, y))
            If x_el.DomElement Is o Then Return x_el

        Catch : End Try

        Try
            Dim tn As String = TryCast(t.GetProperty("tagName").GetValue(o, Nothing), String)
            If Not String.IsNullOrEmpty(tn) Then
                For Each element As HtmlElement In Document.GetElementsByTagName(tn)
                    If element.DomElement Is o Then Return element
                Next
            End If
        Catch : End Try

        For Each element As HtmlElement In Document.All
            If element.DomElement Is o Then Return element
        Next
        Return Nothing
    End Function

#End Region

#End Region



    ''' <summary>
    ''' The key data is compared as strings, so only a bare F1 or F5 matches; Shift+F1 formats as
    ''' "F1, Shift" and is ignored. Matching keys are marked as input keys after their event is
    ''' raised.
    ''' </summary>
    Private Sub BdpWebBrowser_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown
        ' Keys already classed as input keys are left unchanged.
        If e.IsInputKey Then Exit Sub

        Dim IsInputKey As Boolean = False

        If (e.KeyData.ToString() = Keys.F1.ToString()) Then
            IsInputKey = True
            RaiseEvent MostrarAyuda()
        End If

        If (e.KeyData.ToString() = Keys.F5.ToString()) Then
            IsInputKey = True
            RaiseEvent GuardarContenido()
        End If

        e.IsInputKey = IsInputKey
    End Sub



#Region "Manejo de eventos"

    ''' <summary>
    ''' After each key-up the current element is re-picked and a change is reported. When new lines
    ''' are allowed and the current P contains an "&lt;hr" tag, the P is emptied and a fresh HR is
    ''' inserted through InsertarHtml.
    ''' </summary>
    Protected Sub OnDocumentKeyUp(ByVal sender As Object, ByVal e As EventArgs)
        _seleccionElementoActualSegunPosicionDelCursor()
        OnContentChanged(sender, e)

        If _elementoActual.TagName = "P" AndAlso
           _elementoActual.InnerHtml IsNot Nothing AndAlso
           LCase(_elementoActual.InnerHtml).Contains("<hr") AndAlso _allowNewLines Then
            Dim html As String = _elementoActual.InnerHtml
            _elementoActual.InnerHtml = ""
            InsertarHtml("HR", "")
        End If
    End Sub

    ''' <summary>
    ''' Translates the DOM key event into a KeyEventArgs with modifiers, lets OnKeyDown subscribers
    ''' handle it first, then applies the editor's own shortcuts. The DOM event's ReturnValue is set
    ''' to the opposite of kea.Handled.
    ''' </summary>
    Private Sub DocumentKeyDown(ByVal sender As Object, ByVal e As HtmlElementEventArgs)

        Dim handled As Boolean = False
        Dim kd As Keys = DirectCast(e.KeyPressedCode, Keys)
        Dim kea As KeyEventArgs

        ' If the current element is the page root or body, the element is re-picked 20 pixels
        ' right of the caret before any shortcut logic runs.
        If _elementoActual.TagName = "HTML" OrElse
           _elementoActual.TagName = "BODY" Then
            Dim p As New Point
            GetCaretPos(p)
            p.X += 20
            _seleccionElementoActualPorPunto(p)
        End If

        ' The modifier flags are OR-ed onto the key code, so for example C with Ctrl becomes
        ' Keys.C Or Keys.Control, which matches the Select Case below.
        If e.CtrlKeyPressed Then kd = kd Or Keys.Control
        If e.AltKeyPressed Then kd = kd Or Keys.Alt
        ' Shift is OR-ed in here as the Keys.Shift modifier flag, like Control and Alt.
        If e.ShiftKeyPressed Then kd = kd Or Keys.Shift

        ' create event arguments
        kea = New KeyEventArgs(kd)

        ' call OnKeyDown so forms can handle shortcuts before the browser, assuming something is bound
        Me.OnKeyDown(kea)

        ' if the event was not already handled, handle it
        If Not kea.Handled Then
            Select Case kd
                Case Keys.C Or Keys.Control
                    Me.Copiar()
                    handled = True
                Case Keys.X Or Keys.Control
                    Me.Cortar()
                    handled = True
                Case Keys.V Or Keys.Control
                    ' With tags allowed the browser's own paste runs. Otherwise the clipboard text
                    ' is stripped of tags (and of CR/LF when new lines are disallowed) and swapped
                    ' in temporarily. After pasting, the whole body is stripped of tags and the
                    ' original clipboard text is put back.
                    If _allowTags Then
                        Me.Pegar()
                    Else
                        Dim txt_pegado As String = My.Computer.Clipboard.GetText

                        Dim txt As String = _stripTags(txt_pegado)

                        If Not _allowNewLines Then
                            txt = txt.Replace(Chr(13) & Chr(10), "")
                            txt = txt.Replace(Chr(13), "")
                            txt = txt.Replace(Chr(10), "")
                        End If

                        ' When nothing is left after stripping, nothing is pasted, but the key is
                        ' still marked handled, so the browser's paste is also suppressed.
                        If Not String.IsNullOrEmpty(txt) Then
                        My.Computer.Clipboard.SetText(txt)

                        Me.Pegar()

                        ' The whole body is reduced to plain text here, not just the pasted part.
                        Me.BodyHTML = _stripTags(BodyHTML)

                        My.Computer.Clipboard.SetText(txt_pegado)
                        End If

                    End If
                    handled = True
                ' Tab indents and Shift+Tab outdents. Handling them here keeps focus from moving
                ' to the next control.
                Case Keys.Tab
                    Me.Tab()
                    handled = True
                ' Shift+Tab outdents.
                Case Keys.Tab Or Keys.Shift
                    Me.UnTab()
                    handled = True
                Case Keys.Escape
                    handled = True
                    kea.Handled = True
                    e.ReturnValue = False 'Tenemos que tratar una forma diferente para cerrar el documento
                    RaiseEvent Salir()
                ' Ctrl+N is swallowed without doing anything.
                Case Keys.Control Or Keys.N
                    handled = True
                ' When new lines are not allowed, Enter and Shift+Enter are blocked. Otherwise the
                ' red marker is cleared before the browser creates the new line.
                Case Keys.Return, Keys.Return Or Keys.Shift
                    'Quitado Shift Para evitar la inserción de saltos de líneas en Campos libres con Control + Enter.
                    If _allowNewLines = False Then
                        handled = True
                    Else
                        _desmarcarElementosMarcados()
                    End If
            End Select

            ' mark event as handled
            kea.Handled = handled

        End If

        ' per MS docs: 
        ' return value - In IE 4 (Document Object Model Events) Protected By Error Handling And Security Settings , 
        ' this property is read/write, controlling whether or not the event bubbles up;
        ' if TRUE (the default), the element fires the event, then its parent element, and so on up the hierarchy;
        ' if FALSE, the event is passed directly to the parent element, skipping the current element.
        e.ReturnValue = Not (kea.Handled)

    End Sub

    ''' <summary>
    ''' Non-greedy match of each "&lt;...&gt;" pair. For example, "&lt;b&gt;a&lt;/b&gt;" becomes
    ''' "a", and literal text such as "x&lt;y z&gt;w" becomes "xw".
    ''' </summary>
    Private Function _stripTags(ByVal html As String) As String
        Return Regex.Replace(html, "<.*?>", "")
    End Function

    ''' <summary>
    ''' Removes opening tags that start with p or P and the exact closing tags. The pattern also
    ''' matches any other tag whose name starts with p, for example "&lt;pre&gt;".
    ''' </summary>
    Private Function _stripParraphTags(ByVal html As String) As String
        html = Regex.Replace(html, "<p.*?>", "")
        html = html.Replace("</p>", "")

        html = Regex.Replace(html, "<P.*?>", "")
        html = html.Replace("</P>", "")

        Return html
    End Function

    Protected Sub OnUpdateUI(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent ActualizaEntornoGrafico(sender, e)
    End Sub

    ''' <summary>
    ''' Content change listeners are notified before the UI refresh event.
    ''' </summary>
    Protected Sub OnContentChanged(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent ContenidoModificado(sender, e)
        OnUpdateUI(sender, e)
    End Sub

#End Region

#Region "Helpers"           'Funciones privadas

    ''' <summary>
    ''' Runs arbitrary script text through the page's eval and returns its result as a COM object or
    ''' primitive.
    ''' </summary>
    Private Function EjecutarJS(ByVal code As String) As Object
        Return Document.InvokeScript("eval", New Object() {code})
    End Function

    ''' <summary>
    ''' Setting OuterHtml replaces the element, so ElementoActual is resolved again before each
    ''' step. The method stops as soon as there is no outer HTML. Only exact, attribute-free empty
    ''' SPAN and P pairs are removed.
    ''' </summary>
    Private Sub _eliminarEntidadesVaciasElementoActual()
        If ElementoActual.OuterHtml Is Nothing Then Exit Sub
        ElementoActual.OuterHtml = ElementoActual.OuterHtml _
            .Replace("<SPAN></SPAN>", "")
        If ElementoActual.OuterHtml Is Nothing Then Exit Sub
        ElementoActual.OuterHtml = ElementoActual.OuterHtml _
            .Replace("<span></span>", "")
        If ElementoActual.OuterHtml Is Nothing Then Exit Sub
        ElementoActual.OuterHtml = ElementoActual.OuterHtml _
            .Replace("<P></P>", "")
        If ElementoActual.OuterHtml Is Nothing Then Exit Sub
        ElementoActual.OuterHtml = ElementoActual.OuterHtml _
            .Replace("<p></p>", "")
    End Sub

    ''' <summary>
    ''' Any script or COM failure is reported as the command being disabled.
    ''' </summary>
    Protected Function IsEnabled(ByVal commandId As String) As Boolean
        Try
            Return CBool(Document.InvokeScript("getCommandEnabled", New Object() {commandId}))
        Catch
            Return False
        End Try
    End Function
#End Region

#Region "Privados funcionales (salida de ejecución de JS)"

    ''' <summary>
    ''' Converts the command's value to Boolean. Bold, Italic, the list commands and the Justify
    ''' states are all read this way.
    ''' </summary>
    Protected Function IsChecked(ByVal commandId As String) As Boolean
        Return Convert.ToBoolean(ConsultarValorPorWebBrowserCommand(commandId))
    End Function

    ''' <summary>
    ''' Returns the raw queryCommandValue result, which can be a string, an integer or DBNull
    ''' depending on the command.
    ''' </summary>
    Protected Function ConsultarValorPorWebBrowserCommand(ByVal commandId As String) As Object
        Return Document.InvokeScript("getCommandValue", New Object() {commandId})
    End Function

#End Region

#Region "De ejecución de comandos"

    ''' <summary>
    ''' Every formatting and clipboard command goes through here, so each one raises
    ''' ContenidoModificado and ActualizaEntornoGrafico, even when the command changes nothing.
    ''' </summary>
    Protected Sub EjecutarWebBrowserCommand(ByVal command As String, ByVal showUI As Boolean, ByVal value As Object)
        Document.ExecCommand(command, showUI, value)
        OnContentChanged(Me, EventArgs.Empty)
    End Sub

#End Region

End Class

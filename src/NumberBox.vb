' Extends a text box so it holds a decimal number, with null allowed, and keeps Text and the
' stored value in step. Values set in code go through DisplayNumber, which writes Text.
' OnTextChanged then parses Text back into _nullableValue and _value and raises the change events;
' the nullableValueSet and valueSet flags tell it which setter started that round trip. Typed keys
' and pasted clipboard text are checked before they are let in: the code builds the text that
' would result and runs it through the blank, number, currency and partial-input tests in
' ValidateText. Format is applied while the control is unfocused, the number is shown unformatted
' on entry, and BlankMode decides whether empty text becomes null, becomes zero, or blocks leaving
' the control.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Media

''' <summary>
''' Provides a facility for the display and input of floating point numbers.
''' </summary>
<DefaultProperty("NullableValue")>
<DefaultEvent("NullableValueChanged")>
<ToolboxBitmap(GetType(TextBox))>
Public Class NumberBox
    Inherits TextBox

#Region "Constants"

    ''' <summary>
    ''' Windows message for a paste request; WndProc intercepts it so clipboard text can be checked
    ''' before it reaches the text box.
    ''' </summary>
    Const WM_PASTE As Integer = &H302

#End Region

#Region "Enumerations"

    ''' <summary>
    ''' Accept stores null for empty text. ConvertToZero lets the control be left blank, after which
    ''' OnValidated redisplays it as 0. Reject cancels Validating while the text is empty, so focus
    ''' cannot leave.
    ''' </summary>
    Public Enum BlankModes
        <Description("Accept")>
        Accept
        <Description("Convert to Zero")>
        ConvertToZero
        <Description("Reject")>
        Reject
    End Enum

#End Region

#Region "Fields"

    Private _allowDecimal As Boolean = True

    Private allowFormattingWhenFocused As Boolean = False

    Private _allowNegative As Boolean = True

    Private _beepOnInvalidInput As Boolean = True

    Private _blankMode As BlankModes = BlankModes.Accept

    Private _format As String

    ''' <summary>
    ''' Nothing means parsing and ToString fall back to the current culture; the validation helpers
    ''' get the same fallback from GetFormatProvider.
    ''' </summary>
    Private _formatProvider As NumberFormatInfo = Nothing

    ''' <summary>
    ''' Null only when the text is blank and blanks are accepted; _value holds the same number, with
    ''' a blank read as 0.
    ''' </summary>
    Private _nullableValue As Decimal?

    ''' <summary>
    ''' Set by the NullableValue setter just before it writes Text, so that OnTextChanged raises the
    ''' value events for that change; it is cleared by whichever of the two runs last.
    ''' </summary>
    Private nullableValueSet As Boolean = False

    ''' <summary>
    ''' Cleared when Validating rejects a blank, so that the next OnEnter skips one redisplay;
    ''' OnEnter sets it back.
    ''' </summary>
    Private reformatOnEnter As Boolean = True

    Private _value As Decimal

    ''' <summary>
    ''' Same role as nullableValueSet, but for the Value setter.
    ''' </summary>
    Private valueSet As Boolean = False

#End Region

#Region "Properties"

    <Category("Behavior")>
    <Description("Indicates whether a decimal point is permitted.")>
    <DefaultValue(True)>
    Public Property AllowDecimal As Boolean
        Get
            Return _allowDecimal
        End Get
        Set(ByVal value As Boolean)
            If _allowDecimal <> value Then
                _allowDecimal = value
                OnAllowDecimalChanged(EventArgs.Empty)
                ' Turning decimals off removes the fraction from the current number through the
                ' Value setter, for example 12.75 becomes 12. A whole number always passes
                ' ValidateNumber.
                If Not _allowDecimal Then
                    If NullableValue.HasValue Then
                        Me.Value = Decimal.Truncate(Me.Value)
                    End If
                End If
            End If
        End Set
    End Property

    <Category("Behavior")>
    <Description("Indicates whether a negative sign is permitted.")>
    <DefaultValue(True)>
    Public Property AllowNegative As Boolean
        Get
            Return _allowNegative
        End Get
        Set(ByVal value As Boolean)
            If _allowNegative <> value Then
                _allowNegative = value
                OnAllowNegativeChanged(EventArgs.Empty)
                ' Turning negatives off replaces the current number by its absolute value, for
                ' example -3 becomes 3.
                If Not _allowNegative Then
                    If NullableValue.HasValue Then
                        Me.Value = Math.Abs(Me.Value)
                    End If
                End If
            End If
        End Set
    End Property


    <Category("Behavior")>
    <Description("Indicates whether the control makes a sound when input is rejected.")>
    <DefaultValue(True)>
    Public Property BeepOnInvalidInput As Boolean
        Get
            Return _beepOnInvalidInput
        End Get
        Set(ByVal value As Boolean)
            If _beepOnInvalidInput <> value Then
                _beepOnInvalidInput = value
                OnBeepOnInvalidInputChanged(EventArgs.Empty)
            End If
        End Set
    End Property

    <Category("Behavior")>
    <Description("Indicates how blank text is treated.")>
    <DefaultValue(BlankModes.Accept)>
    Public Property BlankMode As BlankModes
        Get
            Return _blankMode
        End Get
        Set(ByVal value As BlankModes)
            If _blankMode <> value Then
                _blankMode = value
                OnBlankModeChanged(EventArgs.Empty)
                ' Only an empty, unfocused control is converted. Assigning 0 makes DisplayNumber
                ' write "0", so a blank under ConvertToZero or Reject does not survive the mode
                ' change.
                If Me.Text = String.Empty AndAlso
                    Not Me.Focused AndAlso value <> BlankModes.Accept Then
                    Me.NullableValue = 0
                End If
            End If
        End Set
    End Property


    <Category("Appearance")>
    <Description("The standard or custom format string used to format the number in the control.")>
    <DefaultValue("")>
    Public Property Format As String
        Get
            Return _format
        End Get
        Set(ByVal value As String)
            If _format <> value Then
                _format = value
                OnFormatChanged(EventArgs.Empty)
                ' While the control has focus the text is redisplayed without the format; the
                ' format shows again once focus leaves and OnValidated runs.
                DisplayNumber(Me.NullableValue, Not Me.Focused)
            End If
        End Set
    End Property

    <Browsable(False)>
    Public Property FormatProvider As NumberFormatInfo
        Get
            Return _formatProvider
        End Get
        Set(ByVal value As NumberFormatInfo)
            ' Compares references, so assigning a different NumberFormatInfo object with equal
            ' settings still raises the event and redisplays.
            If Me.FormatProvider IsNot value Then
                _formatProvider = value
                OnFormatProviderChanged(EventArgs.Empty)
                DisplayNumber(Me.NullableValue, Not Me.Focused)
            End If
        End Set
    End Property

    <Category("Appearance")>
    <Description("The value contained in the control, with support for null values.")>
    Public Property NullableValue As Decimal?
        Get
            Return _nullableValue
        End Get
        Set(ByVal value As Decimal?)
            ' ValidateNumber beeps before the exception when BeepOnInvalidInput is set. A null is
            ' rejected unless BlankMode is Accept.
            If Not ValidateNumber(value) Then
                Throw New ArgumentException(String.Format("'{0}' is not a valid value for NullableValue.", value))
            End If
            ' DisplayNumber writes Text and OnTextChanged parses it back into _nullableValue and
            ' _value. The flag tells OnTextChanged to raise the value events even if parsing gives
            ' the old number. Only when the text stays the same is the field assigned here.
            If Not _nullableValue.Equals(value) Then
                nullableValueSet = True
                ' The stored number is whatever OnTextChanged parses back from the shown text. For
                ' example, with Format "0" and no focus, setting 5.4 displays "5" and stores 5.
                DisplayNumber(value, Not Me.Focused)
                If nullableValueSet Then
                    ' The text did not change, so OnTextChanged did not run. Store the value here.
                    nullableValueSet = False
                    Dim oldValue As Decimal = _value
                    _nullableValue = value
                    _value = value.GetValueOrDefault
                    OnNullableValueChanged(EventArgs.Empty)
                    ' The nullable event always fires here, but ValueChanged fires only if the
                    ' plain number moved. Going from null to 0 leaves _value at 0, so no
                    ' ValueChanged is raised.
                    If _value <> oldValue Then
                        OnValueChanged(EventArgs.Empty)
                    End If
                End If
            End If
        End Set
    End Property

    <Browsable(False)>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Bindable(False)>
    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            MyBase.Text = value
        End Set
    End Property

    <Browsable(False)>
    Public Property Value As Decimal
        Get
            Return _value
        End Get
        Set(ByVal value As Decimal)
            If Not ValidateNumber(value) Then
                Throw New ArgumentException(String.Format("'{0}' is not a valid value for Value.", value))
            End If
            ' Compares against _value only. Setting 0 on a blank control therefore changes
            ' nothing, because a blank already holds _value 0.
            If _value <> value Then
                valueSet = True
                DisplayNumber(value, Not Me.Focused)
                ' Unlike the NullableValue path, both events are raised here without comparing old
                ' and new values.
                If valueSet Then
                    ' The text did not change, so OnTextChanged did not run. Store the value here.
                    valueSet = False
                    _value = value
                    _nullableValue = value
                    OnValueChanged(EventArgs.Empty)
                    OnNullableValueChanged(EventArgs.Empty)
                End If
            End If
        End Set
    End Property

#End Region

#Region "Events"

    <Category("Behavior")>
    <Description("Occurs when the AllowDecimal property value changes.")>
    Public Event AllowDecimalChanged As EventHandler

    <Category("Behavior")>
    <Description("Occurs when the AllowNegative property value changes.")>
    Public Event AllowNegativeChanged As EventHandler

    <Category("Behavior")>
    <Description("Occurs when the BeepOnInvalidInput property value changes.")>
    Public Event BeepOnInvalidInputChanged As EventHandler

    <Category("Behavior")>
    <Description("Occurs when the BlankMode property value changes.")>
    Public Event BlankModeChanged As EventHandler

    <Category("Property Changed")>
    <Description("Occurs when the Format property value changes.")>
    Public Event FormatChanged As EventHandler

    <Category("Property Changed")>
    <Description("Occurs when the FormatProvider property value changes.")>
    Public Event FormatProviderChanged As EventHandler

    <Category("Property Changed")>
    <Description("Occurs when the NullableValue property value changes.")>
    Public Event NullableValueChanged As EventHandler

    <Category("Property Changed")>
    <Description("Occurs when the Value property value changes.")>
    Public Event ValueChanged As EventHandler

#End Region

#Region "Methods"

    Protected Overridable Sub OnAllowDecimalChanged(ByVal e As EventArgs)
        RaiseEvent AllowDecimalChanged(Me, e)
    End Sub

    Protected Overridable Sub OnAllowNegativeChanged(ByVal e As EventArgs)
        RaiseEvent AllowNegativeChanged(Me, e)
    End Sub

    Protected Overridable Sub OnBeepOnInvalidInputChanged(ByVal e As EventArgs)
        RaiseEvent BeepOnInvalidInputChanged(Me, e)
    End Sub

    Protected Overridable Sub OnBlankModeChanged(ByVal e As EventArgs)
        RaiseEvent BlankModeChanged(Me, e)
    End Sub

    Protected Overridable Sub OnFormatChanged(ByVal e As EventArgs)
        RaiseEvent FormatChanged(Me, e)
    End Sub

    Protected Overridable Sub OnFormatProviderChanged(ByVal e As EventArgs)
        RaiseEvent FormatProviderChanged(Me, e)
    End Sub

    Protected Overridable Sub OnNullableValueChanged(ByVal e As EventArgs)
        RaiseEvent NullableValueChanged(Me, e)
    End Sub

    Protected Overridable Sub OnValueChanged(ByVal e As EventArgs)
        RaiseEvent ValueChanged(Me, e)
    End Sub

    Protected Overrides Sub OnEnter(e As EventArgs)
        ' On entry the formatted text, such as "1,234.50", is replaced by the plain ToString form,
        ' such as "1234.5", for editing. This is skipped once after a rejected blank, so that
        ' entry does not write anything into the still-empty box.
        If reformatOnEnter Then
            DisplayNumber(Me.NullableValue, False)
        Else
            reformatOnEnter = True
        End If
        MyBase.OnEnter(e)
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        Dim ch As Char = e.KeyChar
        ' Control characters such as backspace are not checked, so deleting text is never blocked
        ' here.
        If Not Char.IsControl(ch) Then
            ' The Char converts to a one-character string, which is inserted at the caret in place
            ' of the selection. The resulting text is tested with formatting allowed only when the
            ' control is unfocused.
            e.Handled = Not ValidatePartialText(ch)
            If e.Handled Then
                PlayInvalidInputSound()
            End If
        End If

        MyBase.OnKeyPress(e)
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        Dim oldNullableValue As Decimal? = _nullableValue
        Dim oldValue As Decimal = _value

        ' A blank is null while focused, so the user can clear the box mid-edit. When unfocused it
        ' is null only under Accept; otherwise TryParse fails on the empty string and the stored
        ' number is 0.
        If Me.TextLength = 0 AndAlso
            (Me.Focused OrElse Me.BlankMode = BlankModes.Accept) Then
            _nullableValue = Nothing
            _value = Nothing
        Else
            Dim number As Decimal
            ' A failed parse leaves number at 0, so any text that does not parse is stored as 0.
            Decimal.TryParse(Me.Text, GetNumberStyles(True, True), Me.FormatProvider, number)

            _value = number
            _nullableValue = number
        End If

        ' In the two setter-driven branches the value events are raised before the base
        ' TextChanged event; in user-edit branch the base event comes first.
        If nullableValueSet Then
            OnNullableValueChanged(EventArgs.Empty)
            If _value <> oldValue Then
                OnValueChanged(EventArgs.Empty)
            End If
            MyBase.OnTextChanged(e)
            nullableValueSet = False
        ElseIf valueSet Then
            OnValueChanged(EventArgs.Empty)
            OnNullableValueChanged(EventArgs.Empty)
            MyBase.OnTextChanged(e)
            valueSet = False
        Else
            MyBase.OnTextChanged(e)
            ' For ordinary edits each event is raised only when its own value really changed.
            If Not _nullableValue.Equals(oldNullableValue) Then
                OnNullableValueChanged(EventArgs.Empty)
            End If
            If _value <> oldValue Then
                OnValueChanged(EventArgs.Empty)
            End If
        End If
    End Sub

    Protected Overrides Sub OnValidated(ByVal e As EventArgs)
        ' The field is set only around this call and is not read by the code shown.
        Me.allowFormattingWhenFocused = True
        ' Reapplies Format after a successful leave, and also turns a blank into 0 under
        ' ConvertToZero.
        DisplayNumber(Me.NullableValue, True)
        MyBase.OnValidated(e)
        Me.allowFormattingWhenFocused = False
    End Sub

    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnValidating(e)
        If Not e.Cancel Then
            ' Runs only when no handler has already cancelled. Cancelling a blank under Reject
            ' keeps focus in the control.
            e.Cancel = (Me.TextLength = 0 AndAlso Me.BlankMode = BlankModes.Reject)
            If e.Cancel Then
                PlayInvalidInputSound()
                reformatOnEnter = False
            End If
        End If
    End Sub

    Protected Overrides Sub WndProc(ByRef m As Message)
        ' Pastes without text on the clipboard go to the base control unchanged. Text pastes are
        ' either handled by PasteClipboardText or dropped with a beep; in both cases the message
        ' never reaches the base control.
        If m.Msg = WM_PASTE AndAlso Clipboard.ContainsText() Then
            If ValidatePastedText() Then
                PasteClipboardText()
            Else
                PlayInvalidInputSound()
            End If
        Else
            MyBase.WndProc(m)
        End If
    End Sub

    ''' <summary>
    ''' Three cases: null under Accept writes empty text; a number, or null under ConvertToZero
    ''' (shown as 0), is written as text; null under Reject leaves Text untouched. Truncation and
    ''' Abs keep the display within AllowDecimal and AllowNegative.
    ''' </summary>
    Private Sub DisplayNumber(ByVal number As Decimal?, ByVal applyFormatting As Boolean)
        If Not number.HasValue AndAlso Me.BlankMode = BlankModes.Accept Then
            Me.Text = String.Empty
        ElseIf number.HasValue OrElse Me.BlankMode <> BlankModes.Reject Then
            Dim toDisplay As Decimal = Decimal.Zero
            If number.HasValue Then
                toDisplay = number.GetValueOrDefault
            End If
            If Not Me.AllowDecimal Then
                toDisplay = Decimal.Truncate(toDisplay)
            End If
            If Not Me.AllowNegative Then
                toDisplay = Math.Abs(toDisplay)
            End If
            Dim display As String
            If applyFormatting Then
                display = Me.Format
            Else
                ' A Nothing format makes Decimal.ToString use its general form, so unfocused
                ' display differs from focused display only by Format.
                display = Nothing
            End If
            Me.Text = toDisplay.ToString(display, Me.FormatProvider)
        End If

    End Sub

    ''' <summary>
    ''' Parses text and displays the result. Empty text becomes null. Text that fails to parse shows
    ''' as 0, because TryParse leaves the output at 0.
    ''' </summary>
    Private Sub DisplayText(ByVal text As String, ByVal applyFormatting As Boolean)
        Dim number As Decimal?
        number = Nothing
        If Not String.IsNullOrEmpty(text) Then
            Dim convertedNumber As Decimal
            Decimal.TryParse(text, GetNumberStyles(True, True), Me.FormatProvider, convertedNumber)
            number = convertedNumber
        End If
        DisplayNumber(number, applyFormatting)

    End Sub

    ''' <summary>
    ''' Picks from the pattern tables by the provider's CurrencyNegativePattern or
    ''' CurrencyPositivePattern index. For example, a negative number with index 1 gives "-$n". Zero
    ''' uses the positive table.
    ''' </summary>
    Private Function GetCurrencyPattern(ByVal number As Decimal) As String

        Dim Format As NumberFormatInfo = GetFormatProvider()

        ' Answer the requested pattern.
        If number < Decimal.Zero Then
            Return Me.currencyNegativePatterns(Format.CurrencyNegativePattern)
        Else
            Return Me.currencyPositivePatterns(Format.CurrencyPositivePattern)
        End If
    End Function

    Private Function GetFormatProvider() As NumberFormatInfo
        If Me.FormatProvider Is Nothing Then
            Return NumberFormatInfo.CurrentInfo
        Else
            Return Me.FormatProvider
        End If
    End Function

    ''' <summary>
    ''' Builds parse styles that follow the control's settings, so TryParse itself rejects a sign
    ''' when AllowNegative is off and a decimal point when AllowDecimal is off. Leading and trailing
    ''' white space are never allowed.
    ''' </summary>
    Private Function GetNumberStyles(allowFormatting As Boolean, allowCurrency As Boolean) As NumberStyles
        Dim styles As NumberStyles = NumberStyles.None
        If allowFormatting Then
            styles = styles Or NumberStyles.AllowThousands
        End If
        If allowCurrency Then
            styles = styles Or NumberStyles.AllowCurrencySymbol
        End If
        If Me.AllowNegative Then
            styles = styles Or NumberStyles.AllowLeadingSign
            If allowCurrency Then
                Select Case GetFormatProvider.CurrencyNegativePattern
                    ' These currency patterns wrap negatives in parentheses, such as "($n)". The
                    ' next case covers patterns that put the sign after the digits, such as "$n-".
                    ' Patterns with the sign before the digits need only AllowLeadingSign.
                    Case 0, 4, 14, 15
                        styles = styles Or NumberStyles.AllowParentheses
                    Case 3, 6, 7, 10, 11, 13
                        styles = styles Or NumberStyles.AllowTrailingSign
                End Select
            Else
                Select Case GetFormatProvider.NumberNegativePattern
                    Case 0
                        styles = styles Or NumberStyles.AllowParentheses
                    Case 3, 4
                        styles = styles Or NumberStyles.AllowTrailingSign
                End Select
            End If

        End If
        If Me.AllowDecimal Then
            styles = styles Or NumberStyles.AllowDecimalPoint
        End If
        Return styles
    End Function

    ''' <summary>
    ''' Replaces the current selection with partialText. For example, Text "12.5" with
    ''' SelectionStart 2 and SelectionLength 1 plus "9" gives "1295".
    ''' </summary>
    Private Function GetProposedText(ByVal partialText As String) As String
        Dim currentText As String = Me.Text
        Dim selectionStart As Integer = Me.SelectionStart

        Return currentText.Substring(0, selectionStart) & partialText &
               currentText.Substring(selectionStart + Me.SelectionLength)
    End Function

    Private Sub PasteClipboardText()
        Dim currentText As String = Me.Text
        Dim selectionStart As Integer = Me.SelectionStart
        ' The part after the selection, kept to find where the caret should go once the text has
        ' been reformatted.
        Dim temp As String = currentText.Substring(selectionStart + Me.SelectionLength)
        Dim clipText As String = Clipboard.GetText


        Dim proposedText As String = Me.GetProposedText(clipText)

        ' Redisplays without Format, so the pasted text is normalised to the general form. For
        ' example, "1,000" parses to 1000 and shows as "1000".
        DisplayText(proposedText, False)
        currentText = Me.Text


        ' If the text came through unchanged, the caret goes right after the pasted part.
        ' Otherwise it goes before the original tail when that tail still ends the text, and at
        ' the end in every other case.
        If currentText = proposedText Then
            Me.SelectionStart = selectionStart + clipText.Length
        ElseIf temp.Length > 0 AndAlso currentText.EndsWith(temp) Then
            Me.SelectionStart = currentText.Length - temp.Length
        Else
            Me.SelectionStart = currentText.Length
        End If
    End Sub

    Private Sub PlayInvalidInputSound()
        If Me.BeepOnInvalidInput Then
            SystemSounds.Beep.Play()
        End If
    End Sub

    Private Function ValidateText(ByVal text As String, ByVal allowFormatting As Boolean) As Boolean
        ' The tests run in order and the first success wins. When formatting is not allowed, a
        ' blank passes whatever BlankMode is, so the user can clear the box while typing.
        Return ValidateTextForBlank(text, Not allowFormatting) OrElse
               ValidateTextForNumbers(text, allowFormatting) OrElse
               ValidateTextForCurrency(text, allowFormatting) OrElse
               ValidateTextForSpecialCases(text, allowFormatting)
    End Function

    Private Function ValidateTextForBlank(ByVal text As String, ByVal ignoreBlankMode As Boolean) As Boolean
        Return text = String.Empty AndAlso (ignoreBlankMode OrElse Me.BlankMode = BlankModes.Accept)
    End Function

    Private Function ValidateTextForCurrency(ByVal text As String, ByVal allowFormatting As Boolean) As Boolean
        Dim colFormatInfo As NumberFormatInfo = GetFormatProvider()

        Dim currencySymbol As String = colFormatInfo.CurrencySymbol
        Dim number As Decimal
        ' Text without the provider's currency symbol is never accepted by this test; plain
        ' numbers are left to ValidateTextForNumbers.
        Dim validates As Boolean = text.Contains(currencySymbol)

        If validates Then
            validates = Decimal.TryParse(text, GetNumberStyles(allowFormatting, True), colFormatInfo, number)
        End If

        ' Validate input text.
        ' * Create pattern based on user's current locale.
        ' * The currency symbol must stand on the same side of the digits in both the pattern and the text.
        If validates Then
            Dim allowedChars As String = "1234567890" & colFormatInfo.CurrencyGroupSeparator & colFormatInfo.CurrencyDecimalSeparator
            Dim pattern As String = GetCurrencyPattern(number)
            Dim patternSymbolCount As Integer = pattern.IndexOf("$"c)
            Dim patternSymbolCountTotal As Integer = pattern.IndexOf("n"c)
            Dim textSymbolCount As Integer = text.IndexOf(currencySymbol)
            Dim textSymbolCountTotal As Integer = text.IndexOfAny(allowedChars.ToCharArray)

            validates = (patternSymbolCount < patternSymbolCountTotal) = (textSymbolCount < textSymbolCountTotal)
            ' For a negative number the sign must likewise sit on the same side of the symbol as
            ' in the pattern. For example, pattern "-$n" puts "-" before "$", so "-$5" passes.
            If validates AndAlso number < Decimal.Zero AndAlso pattern.Contains("-") Then
                Dim patternNegativeIndex As Integer = pattern.IndexOf("-"c)
                Dim textNegativeIndex As Integer = text.IndexOf(colFormatInfo.NegativeSign)
                validates = (patternSymbolCount < patternNegativeIndex) = (textSymbolCount < textNegativeIndex)
            End If
        End If
        Return validates
    End Function

    Private Function ValidateTextForNumbers(ByVal text As String, ByVal allowFormatting As Boolean) As Boolean
        Dim colFormatInfo As NumberFormatInfo = GetFormatProvider()
        ' The parsed number is thrown away; only whether the text parses matters here.
        Return Decimal.TryParse(text, GetNumberStyles(allowFormatting, False), colFormatInfo, New Decimal)
    End Function

    ''' <summary>
    ''' Accepts fragments that TryParse rejects but that a user passes through while typing a valid
    ''' number, such as a lone negative sign, a lone decimal separator, or both together.
    ''' </summary>
    Private Function ValidateTextForSpecialCases(ByVal text As String, ByVal allowFormatting As Boolean) As Boolean

        Dim colFormatInfo As NumberFormatInfo = GetFormatProvider()

        Dim negativeSymbol As String = colFormatInfo.NegativeSign
        Dim currencySymbol As String = colFormatInfo.CurrencySymbol
        Dim decimalSymbol As String = colFormatInfo.NumberDecimalSeparator
        Dim currencyDecimalSymbol As String = colFormatInfo.CurrencyDecimalSeparator

        ' Build a list of valid string combinations based on current property values.
        Dim list As New List(Of String)
        If _allowNegative AndAlso _allowDecimal Then
            list.AddRange(New String() {negativeSymbol, decimalSymbol, negativeSymbol & decimalSymbol})
        ElseIf _allowNegative AndAlso Not _allowDecimal Then
            list.Add(negativeSymbol)
        ElseIf Not _allowNegative AndAlso _allowDecimal Then
            list.Add(decimalSymbol)
        End If
        ' With formatting allowed, lone currency symbols and the sign, symbol and separator
        ' fragments of the provider's negative patterns are accepted. For example,
        ' NumberNegativePattern 0 with "." adds "()" and "(.)".
        If allowFormatting Then
            list.AddRange(New String() {currencySymbol, currencySymbol & currencyDecimalSymbol})
            If _allowNegative Then
                list.AddRange(New String() {negativeSymbol & decimalSymbol, negativeSymbol & currencySymbol, negativeSymbol & currencySymbol & currencyDecimalSymbol})
                Select Case colFormatInfo.NumberNegativePattern
                    Case 0
                        list.AddRange(New String() {"()", "(" & decimalSymbol & ")"})
                    Case 2
                        list.AddRange(New String() {negativeSymbol & " ", negativeSymbol & " " & decimalSymbol})
                    Case 3
                        list.Add(decimalSymbol & negativeSymbol)
                    Case 4
                        list.AddRange(New String() {" " & negativeSymbol, decimalSymbol & " " & negativeSymbol})
                End Select

                Select Case colFormatInfo.CurrencyNegativePattern
                    Case 0
                        list.AddRange(New String() {"(" & currencySymbol & ")", "(" & currencySymbol & currencyDecimalSymbol & ")"})
                    Case 1
                        list.AddRange(New String() {negativeSymbol & currencySymbol, negativeSymbol & currencySymbol & currencyDecimalSymbol})
                    Case 2
                        list.AddRange(New String() {currencySymbol & negativeSymbol, currencySymbol & negativeSymbol & currencyDecimalSymbol})
                    Case 3
                        list.AddRange(New String() {currencySymbol & negativeSymbol, currencySymbol & currencyDecimalSymbol & negativeSymbol})
                    Case 4
                        list.AddRange(New String() {"(" & currencySymbol & ")", "(" & currencyDecimalSymbol & currencySymbol & ")"})
                    Case 5
                        list.AddRange(New String() {negativeSymbol & currencySymbol, negativeSymbol & currencyDecimalSymbol & currencySymbol})
                    Case 6
                        list.AddRange(New String() {negativeSymbol & currencySymbol, currencyDecimalSymbol & negativeSymbol & currencySymbol})
                    Case 7
                        list.AddRange(New String() {currencySymbol & negativeSymbol, currencyDecimalSymbol & currencySymbol & negativeSymbol})
                    Case 8
                        list.AddRange(New String() {negativeSymbol & " " & currencySymbol, negativeSymbol & currencyDecimalSymbol & " " & currencySymbol})
                    Case 9
                        list.AddRange(New String() {negativeSymbol & currencySymbol, negativeSymbol & currencySymbol & " " & currencyDecimalSymbol})
                    Case 10
                        list.AddRange(New String() {currencySymbol & negativeSymbol, currencyDecimalSymbol & " " & currencySymbol & negativeSymbol})
                    Case 11
                        list.AddRange(New String() {currencySymbol & " " & negativeSymbol, currencySymbol & " " & currencyDecimalSymbol & negativeSymbol})
                    Case 12
                        list.AddRange(New String() {currencySymbol & " " & negativeSymbol, currencySymbol & " " & negativeSymbol & currencyDecimalSymbol})
                    Case 13
                        list.AddRange(New String() {negativeSymbol & " " & currencySymbol, currencyDecimalSymbol & negativeSymbol & " " & currencySymbol})
                    Case 14
                        list.AddRange(New String() {"(" & currencySymbol & ")", "(" & currencySymbol & " " & currencyDecimalSymbol & ")"})
                    Case 15
                        list.AddRange(New String() {"(" & currencySymbol & ")", "(" & currencyDecimalSymbol & " " & currencySymbol & ")"})
                End Select
            End If
        End If

        ' Only an exact match counts, so a fragment with any digit in it must pass one of the
        ' other tests.
        Return list.Contains(text)
    End Function

    ''' <summary>
    ''' A null is valid only under Accept. A number fails if it is negative while AllowNegative is
    ''' off, or has a fraction while AllowDecimal is off; for example, 2.5 fails when decimals are
    ''' off.
    ''' </summary>
    Private Function ValidateNumber(ByVal number As Decimal?) As Boolean
        Dim numberValue As Boolean
        If number.HasValue Then
            Dim value As Decimal = number.Value
            numberValue = (value >= Decimal.Zero OrElse Me.AllowNegative) AndAlso
                          (value = Decimal.Truncate(value) OrElse Me.AllowDecimal)
        Else
            numberValue = (Me.BlankMode = BlankModes.Accept)
        End If

        If Not numberValue Then
            PlayInvalidInputSound()
        End If
        Return numberValue
    End Function

    Private Function ValidatePartialText(ByVal partialText As String) As Boolean
        ' Unfocused edits, which can come only from code-driven key input, are judged with
        ' formatting allowed.
        Return ValidateText(GetProposedText(partialText), Not Me.Focused)
    End Function

    Private Function ValidatePastedText() As Boolean
        ' Pasted text is always judged with formatting allowed, so "$1,000" may be pasted even
        ' while focused; PasteClipboardText then shows it unformatted.
        Return ValidateText(GetProposedText(Clipboard.GetText), True)
    End Function

#End Region

#Region "Fields"
    ''' <summary>
    ''' In these pattern strings n marks the digits, "$" the currency symbol and "-" the sign. The
    ''' entries follow the index order of the matching NumberFormatInfo pattern properties.
    ''' </summary>
    Private ReadOnly numberNegativePatterns() As String = New String() {
        "(n)", "-n", "- n", "n-", "n -"}
    Private ReadOnly currencyPositivePatterns() As String = New String() {
        "$n", "n$", "$ n", "n $"}

    Private ReadOnly currencyNegativePatterns() As String = New String() {
        "($n)", "-$n", "$-n", "$n-", "(n$)", "-n$", "n-$", "n$-",
        "-n $", "-$ n", "n $-", "$ n-", "$ -n", "n- $", "($ n)", "(n $)"}

#End Region

End Class

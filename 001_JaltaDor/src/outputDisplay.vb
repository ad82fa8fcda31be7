' Collects rows for up to four report sections (summary counts or percentages, pass/fail criteria,
' money amounts with optional budget bars, and an icon legend) through overloaded Add methods,
' then render turns them into WinForms GroupBoxes, labels, picture boxes and progress bars on a
' ServiceTab's OutputPanel. The collections, budget fields and bars are shared state between the
' Add methods and render, so every Add call has to come before render for its row to appear.
' render stacks the non-empty sections top to bottom in a fixed order, each 4px below the previous
' one, keeping a running screen offset. It reads the collections without clearing them, so each
' call lays out everything added so far.
Imports System.Collections.ObjectModel
Imports JaltaDor.SVToolMain

Public Class outputDisplay

    ''' <summary>
    ''' One tooltip component serves every label and bar that has help text; New sets it to a
    ''' balloon with a 1 second delay and a 20 second display time.
    ''' </summary>
    Private HelpToolTip As New ToolTip
    ''' <summary>
    ''' Rows are drawn in the order they were added. A title row and a data row share one
    ''' collection, so a section heading must be added just before the rows it heads.
    ''' </summary>
    Private SummaryList As Collection(Of SummaryValue) = New Collection(Of SummaryValue) 'as new collection removes the need to initialise each time
    Private CriteriaList As Collection(Of CriteriaValue) = New Collection(Of CriteriaValue)
    Private MoneyList As Collection(Of moneyValue) = New Collection(Of moneyValue)
    Private IconList As Collection(Of IconDisplay) = New Collection(Of IconDisplay)

    ''' <summary>
    ''' One summary row, either a title, an integer row or a percentage row. render shows the
    ''' percentage whenever percentValue is non-zero and otherwise shows value, so integer overloads
    ''' rely on percentValue and target keeping their default of 0.
    ''' </summary>
    Private Structure SummaryValue  'private variables to store the values passed to the class
        Dim text As String
        Dim value As Integer
        Dim percentValue As Decimal
        Dim target As Decimal
        Dim title As Boolean
        Dim highlight As Boolean
        Dim toolTip As String
    End Structure

    ''' <summary>
    ''' A criteria row holds counts of passes and fails, shown side by side under Passed and Failed
    ''' headings.
    ''' </summary>
    Private Structure CriteriaValue
        Dim text As String
        Dim passValue As Integer
        Dim failValue As Integer
        Dim title As Boolean
        Dim toolTip As String
    End Structure

    ''' <summary>
    ''' For title rows, highlight means the title is drawn bold. For amount rows it switches the
    ''' colouring rule in render.
    ''' </summary>
    Private Structure MoneyValue
        Dim text As String
        Dim amount As Double
        Dim title As Boolean
        Dim highlight As Boolean
        Dim toolTip As String
    End Structure

    ''' <summary>
    ''' icon is an index into the tab's image list. TreeIcon._00_GreyArrow also marks a row that is
    ''' drawn as italic text with no image.
    ''' </summary>
    Private Structure IconDisplay
        Dim icon As TreeIcon
        Dim text As String
        Dim title As Boolean
        Dim toolTip As String
    End Structure

    ''' <summary>
    ''' Title row: render draws only the text in the bold small font and ignores value.
    ''' </summary>
    Public Sub AddSummary(ByVal text As String)  'add a section title with no data
        Dim currentValue As New SummaryValue
        currentValue.text = text
        currentValue.value = 0
        currentValue.title = True
        currentValue.highlight = False
        currentValue.toolTip = ""
        SummaryList.Add(currentValue)
    End Sub

    ''' <summary>
    ''' Plain integer row. Without highlight, render colours the number red only when it is 0 and
    ''' leaves other values in the default colour.
    ''' </summary>
    Public Sub AddSummary(ByVal text As String, ByVal value As Integer)  'add a line with a number with no tooltip or highlight
        Dim currentValue As New SummaryValue
        currentValue.text = text
        currentValue.value = value
        currentValue.title = False
        currentValue.highlight = False
        currentValue.toolTip = ""
        SummaryList.Add(currentValue)
    End Sub

    Public Sub AddSummary(ByVal text As String, ByVal value As Integer, ByVal toolTip As String)  'add a line with a number with a tooltip and no highlight
        Dim currentValue As New SummaryValue
        currentValue.text = text
        currentValue.value = value
        currentValue.title = False
        currentValue.highlight = False
        currentValue.toolTip = toolTip
        SummaryList.Add(currentValue)
    End Sub

    ''' <summary>
    ''' With highlight the colour rule inverts: 0 is green and any other value is red. For example,
    ''' value 3 with highlight True shows "3" in red.
    ''' </summary>
    Public Sub AddSummary(ByVal text As String, ByVal value As Integer, ByVal highlight As Boolean)  'add a line with a number with no tooltip and with a highlight
        Dim currentValue As New SummaryValue
        currentValue.text = text
        currentValue.value = value
        currentValue.title = False
        currentValue.highlight = highlight
        currentValue.toolTip = ""
        SummaryList.Add(currentValue)
    End Sub

    Public Sub AddSummary(ByVal text As String, ByVal value As Integer, ByVal toolTip As String, ByVal highlight As Boolean)  'add a line with a number with a tooltip and with a highlight
        Dim currentValue As New SummaryValue
        currentValue.text = text
        currentValue.value = value
        currentValue.title = False
        currentValue.highlight = highlight
        currentValue.toolTip = toolTip
        SummaryList.Add(currentValue)
    End Sub

    ''' <summary>
    ''' Percentage row. value and target are fractions, and render multiplies value by 100 for
    ''' display. With target 0 no colour is applied. A value of exactly 0 falls through to the
    ''' integer display and shows "0".
    ''' </summary>
    Public Sub AddSummary(ByVal text As String, ByVal value As Decimal, ByVal target As Decimal)  'add a line with a percentage without highlighting or tooltip
        Dim currentValue As New SummaryValue
        currentValue.text = text
        currentValue.percentValue = value
        currentValue.target = target
        currentValue.title = False
        currentValue.highlight = False
        currentValue.toolTip = ""
        SummaryList.Add(currentValue)
    End Sub

    Public Sub AddSummary(ByVal text As String, ByVal value As Decimal, ByVal target As Decimal, ByVal toolTip As String)  'add a line with a percentage with a tooltip and no highlighting
        Dim currentValue As New SummaryValue
        currentValue.text = text
        currentValue.percentValue = value
        currentValue.target = target
        currentValue.title = False
        currentValue.highlight = False
        currentValue.toolTip = toolTip
        SummaryList.Add(currentValue)
    End Sub

    Public Sub AddSummary(ByVal text As String, ByVal value As Decimal, ByVal target As Decimal, ByVal highlight As Boolean)  'add a line with a percentage with a highlight and no tooltip
        Dim currentValue As New SummaryValue
        currentValue.text = text
        currentValue.percentValue = value
        currentValue.target = target
        currentValue.title = False
        currentValue.highlight = highlight
        currentValue.toolTip = ""
        SummaryList.Add(currentValue)
    End Sub

    Public Sub AddSummary(ByVal text As String, ByVal value As Decimal, ByVal target As Decimal, ByVal toolTip As String, ByVal highlight As Boolean) 'add a line with a percentage with a tooltip and highlight
        Dim currentValue As New SummaryValue
        currentValue.text = text
        currentValue.percentValue = value
        currentValue.target = target
        currentValue.title = False
        currentValue.highlight = highlight
        currentValue.toolTip = toolTip
        SummaryList.Add(currentValue)
    End Sub

    ''' <summary>
    ''' Criteria title: render draws the text in bold with its own Passed and Failed column headings
    ''' on the same line, preceded by a 6px gap.
    ''' </summary>
    Public Sub AddCriteria(ByVal text As String) 'add a title
        Dim currentValue As New CriteriaValue
        currentValue.text = text
        currentValue.passValue = 0
        currentValue.failValue = 0
        currentValue.title = True
        currentValue.toolTip = ""
        CriteriaList.Add(currentValue)
    End Sub

    ''' <summary>
    ''' Data row. The colour of each count is chosen in render from whether passes or fails are
    ''' zero.
    ''' </summary>
    Public Sub AddCriteria(ByVal text As String, ByVal passes As Integer, ByVal fails As Integer) 'add a line with no tooltips
        Dim currentValue As New CriteriaValue
        currentValue.text = text
        currentValue.passValue = passes
        currentValue.failValue = fails
        currentValue.title = False
        currentValue.toolTip = ""
        CriteriaList.Add(currentValue)
    End Sub

    Public Sub AddCriteria(ByVal text As String, ByVal passes As Integer, ByVal fails As Integer, ByVal toolTip As String) 'add a line with a tooltip
        Dim currentValue As New CriteriaValue
        currentValue.text = text
        currentValue.passValue = passes
        currentValue.failValue = fails
        currentValue.title = False
        currentValue.toolTip = toolTip
        CriteriaList.Add(currentValue)
    End Sub

    ''' <summary>
    ''' Money title. The bold flag is stored in highlight. Bold titles use the small bold font and a
    ''' 3px gap below, non-bold titles keep the default font and a 6px gap.
    ''' </summary>
    Public Sub AddMoney(ByVal text As String, Optional ByVal bold As Boolean = True)   'add a section title with no data and bold or not bold. Bold by default.
        Dim currentValue As New moneyValue
        currentValue.text = text
        currentValue.amount = 0
        currentValue.title = True
        If bold Then
            currentValue.highlight = True
        Else
            currentValue.highlight = False
        End If
        currentValue.toolTip = ""
        MoneyList.Add(currentValue)
    End Sub

    ''' <summary>
    ''' Amount row, shown in render with the "£0.00" format. Without highlight, amounts of zero or
    ''' below turn red.
    ''' </summary>
    Public Sub AddMoney(ByVal text As String, ByVal amount As Double) 'add a line with no tooltip or highlight
        Dim currentValue As New moneyValue
        currentValue.text = text
        currentValue.amount = amount
        currentValue.title = False
        currentValue.highlight = False
        currentValue.toolTip = ""
        MoneyList.Add(currentValue)
    End Sub

    Public Sub AddMoney(ByVal text As String, ByVal amount As Double, ByVal toolTip As String) 'add a line with a tooltip and no highlight
        Dim currentValue As New moneyValue
        currentValue.text = text
        currentValue.amount = amount
        currentValue.title = False
        currentValue.highlight = False
        currentValue.toolTip = toolTip
        MoneyList.Add(currentValue)
    End Sub

    ''' <summary>
    ''' With highlight the rule inverts: zero or negative amounts are green and positive amounts are
    ''' red.
    ''' </summary>
    Public Sub AddMoney(ByVal text As String, ByVal amount As Double, ByVal highlight As Boolean) 'add a line with a highlight and no tooltip
        Dim currentValue As New moneyValue
        currentValue.text = text
        currentValue.amount = amount
        currentValue.title = False
        currentValue.highlight = highlight
        currentValue.toolTip = ""
        MoneyList.Add(currentValue)
    End Sub

    ''' <summary>
    ''' Unlike AddSummary, this overload takes highlight before toolTip.
    ''' </summary>
    Public Sub AddMoney(ByVal text As String, ByVal amount As Double, ByVal highlight As Boolean, ByVal toolTip As String) 'add a line with a tooltip and highlight
        Dim currentValue As New moneyValue
        currentValue.text = text
        currentValue.amount = amount
        currentValue.title = False
        currentValue.highlight = highlight
        currentValue.toolTip = toolTip
        MoneyList.Add(currentValue)
    End Sub

    ''' <summary>
    ''' The period budget is only drawn when an annual budget is also set, because render nests the
    ''' period bar inside the annual-budget block.
    ''' </summary>
    Private ShowPeriodBudget As Boolean = False
    Private PeriodPayment As Decimal
    Private PeriodBudget As Decimal
    Private PeriodBudgetBar As New SmoothProgressBar

    ''' <summary>
    ''' Stores the raw figures; the percentage is worked out in render. budget must be non-zero,
    ''' since render divides by it as a Decimal.
    ''' </summary>
    Public Sub AddPeriodBudget(ByVal payment As Decimal, ByVal budget As Decimal)
        ShowPeriodBudget = True
        PeriodPayment = payment
        PeriodBudget = budget
    End Sub

    Private AnnualPayment As Decimal
    Private AnnualBudget As Decimal
    Private ShowAnnualBudget As Boolean = False
    Private AnnualBudgetBar As New SmoothProgressBar

    ''' <summary>
    ''' Setting the annual budget switches on the whole "Budget used" block under the payment rows.
    ''' budget must be non-zero for the same reason as the period budget.
    ''' </summary>
    Public Sub AddAnnualBudget(ByVal payment As Decimal, ByVal budget As Decimal)
        ShowAnnualBudget = True
        AnnualPayment = payment
        AnnualBudget = budget
    End Sub

    ''' <summary>
    ''' Legend group header. The icon is set to GreyArrow only to fill the field, because render's
    ''' title branch never reads it.
    ''' </summary>
    Public Sub AddIcon(ByVal text As String) 'add a group header with no icon
        Dim currentvalue As New IconDisplay
        currentvalue.text = text
        currentvalue.title = True
        currentvalue.icon = (TreeIcon._00_GreyArrow)
        currentvalue.toolTip = ""
        IconList.Add(currentvalue)
    End Sub

    ''' <summary>
    ''' Legend row. GreyArrow rows render as italic text with no image; any other value selects an
    ''' image from the tab's image list by its numeric value.
    ''' </summary>
    Public Sub AddIcon(ByVal imageIndex As TreeIcon, ByVal text As String, Optional ByVal toolTipText As String = "") 'add a line with an icon and tooltip
        Dim currentvalue As New IconDisplay
        currentvalue.text = text
        currentvalue.icon = imageIndex
        currentvalue.title = False
        currentvalue.toolTip = toolTipText
        IconList.Add(currentvalue)
    End Sub

    ''' <summary>
    ''' Builds all controls for this tab. scrnY is the running top position on the output panel and
    ''' advances past each group. currentY is the position inside the current group and restarts for
    ''' each one.
    ''' </summary>
    Public Sub render(ByVal tab As ServiceTab)    'render the output on to the appropriate tab

        'define fonts
        Dim tinyFont As New System.Drawing.Font(FontFamily.GenericSansSerif, 8.25, FontStyle.Bold)
        Dim tinyItalic As New System.Drawing.Font(FontFamily.GenericSansSerif, 8.25, FontStyle.Italic)
        Dim smallFont As New System.Drawing.Font(FontFamily.GenericSansSerif, 12, FontStyle.Regular)
        Dim largeFont As New System.Drawing.Font(FontFamily.GenericSansSerif, 15.75, FontStyle.Regular)

        Dim currentY As Integer 'internal y coordinate variable
        Dim scrnY As Integer 'absolute y coordinate across the whole display

        ' Starting at 16 keeps the first row below the GroupBox caption.
        currentY = 16
        ' tab.getStart() supplies the first free y position on the output panel.
        scrnY = tab.getStart() + 4 'add a symbolic 4px gap to the start offset

        'display the summaries as boxes
        If SummaryList.Count > 0 Then 'only display this section if there is something to display
            Dim summaryGroup As New GroupBox 'define a new group box
            summaryGroup.Parent = tab.OutputPanel 'and add it to the output panel
            summaryGroup.Text = "Summary"
            summaryGroup.Top = scrnY
            summaryGroup.Left = 8
            summaryGroup.Width = 260
            ' Each row is either a title, sized by its own wrapped text height, or a data row with
            ' a fixed 32px pitch.
            For Each result As SummaryValue In SummaryList  'create a row for each selection in the collection
                Dim summaryText As New Label
                summaryText.AutoSize = True
                summaryText.Text = result.text
                summaryText.Parent = summaryGroup
                summaryText.Top = currentY
                If result.title Then 'display title fonts and spacing if it is a title
                    ' A width limit of 248 lets a long title wrap inside the 260-wide group. The
                    ' 26px height cap allows at most two lines.
                    summaryText.MaximumSize = New Size(248, 26)
                    summaryText.Left = 6
                    summaryText.Font = tinyFont
                    ' The advance uses the label's actual auto-sized height, so a one-line title
                    ' of about 13px moves the next row down about 16px and a wrapped title about
                    ' 29px.
                    currentY += summaryText.Height + 3
                Else
                    summaryText.AutoSize = True
                    ' Capping the width at 186 keeps the text clear of the value column at x=194.
                    ' The text may wrap onto two lines.
                    summaryText.MaximumSize = New Size(186, 26)
                    ' A single-line label, under 20px tall, is pushed down 6px so it sits level
                    ' with the middle of the 26px value label.
                    If summaryText.Height < 20 Then summaryText.Top = currentY + 6
                    summaryText.Left = 8
                    If Not result.toolTip = "" Then HelpToolTip.SetToolTip(summaryText, result.toolTip)
                    Dim summaryValue As New Label
                    summaryValue.AutoSize = False
                    summaryValue.Parent = summaryGroup
                    summaryValue.Left = 194
                    summaryValue.Top = currentY
                    summaryValue.Width = 60
                    summaryValue.Height = 26
                    If Not result.toolTip = "" Then HelpToolTip.SetToolTip(summaryValue, result.toolTip)
                    summaryValue.Font = smallFont
                    summaryValue.TextAlign = ContentAlignment.MiddleRight
                    ' The non-zero test on percentValue is what separates percentage rows from
                    ' integer rows.
                    If Not result.percentValue = 0 Then
                        ' F0 rounds to a whole percent. For example, 0.756 becomes 75.6 and shows
                        ' as "76%".
                        summaryValue.Text = (result.percentValue * 100).ToString("F0") & "%"
                        ' A target of 0 or less disables colouring. Otherwise the comparison is
                        ' between fractions: 0.8 against a target of 0.9 shows "80%" in red, and
                        ' 0.95 shows green.
                        If result.target > 0 Then
                            If result.percentValue >= result.target Then
                                summaryValue.ForeColor = System.Drawing.Color.MediumSeaGreen
                            Else
                                summaryValue.ForeColor = System.Drawing.Color.Red
                            End If
                        End If
                    Else
                        summaryValue.Text = result.value.ToString()
                        ' Highlighted rows treat 0 as good (green). Plain rows treat 0 as bad
                        ' (red) and leave non-zero numbers uncoloured.
                        If result.highlight Then
                            If result.value = 0 Then
                                summaryValue.ForeColor = System.Drawing.Color.MediumSeaGreen
                            Else
                                summaryValue.ForeColor = System.Drawing.Color.Red
                            End If
                        Else
                            If result.value = 0 Then
                                summaryValue.ForeColor = System.Drawing.Color.Red
                            End If
                        End If
                    End If
                    ' Data rows use a fixed 32px pitch: a 26px value label plus a 6px gap.
                    currentY += 32
                End If
            Next
            ' The group is sized to the last row plus 4px padding, and scrnY moves past it so the
            ' next group starts below.
            summaryGroup.Height = currentY + 4
            scrnY += summaryGroup.Height
        End If

        If CriteriaList.Count > 0 Then
            ' Every group after the first starts 4px below the previous one.
            scrnY += 4
            Dim criteriaGroup As New GroupBox 'define a new group box
            criteriaGroup.Parent = tab.OutputPanel 'and add it to the output panel
            criteriaGroup.Text = "Criteria"
            criteriaGroup.Top = scrnY
            criteriaGroup.Left = 8
            criteriaGroup.Width = 260
            ' isFirst detects a section that begins with a data row instead of a title, which
            ' still needs column headings.
            Dim isFirst As Boolean = True
            currentY = 16
            For Each result As CriteriaValue In CriteriaList
                If result.title Then
                    ' Titles get 6px extra space above. With the 13px advance at the end of the
                    ' loop, each title consumes 19px.
                    currentY += 6
                    Dim criteriaLabel As New Label
                    criteriaLabel.AutoSize = False
                    criteriaLabel.Left = 8
                    criteriaLabel.Top = currentY
                    criteriaLabel.Width = 148
                    criteriaLabel.Height = 13
                    criteriaLabel.Font = tinyFont
                    criteriaLabel.Text = result.text
                    criteriaLabel.Parent = criteriaGroup
                    ' The variable is reused for each new Label. Every label stays on screen
                    ' because its Parent was set before the variable is reassigned.
                    criteriaLabel = New Label
                    criteriaLabel.AutoSize = False
                    criteriaLabel.Left = 160
                    criteriaLabel.Top = currentY
                    criteriaLabel.Width = 48
                    criteriaLabel.Height = 13
                    criteriaLabel.Text = "Passed"
                    criteriaLabel.Font = tinyFont
                    criteriaLabel.TextAlign = ContentAlignment.MiddleRight
                    criteriaLabel.Parent = criteriaGroup
                    criteriaLabel = New Label
                    criteriaLabel.AutoSize = False
                    criteriaLabel.Left = 208
                    criteriaLabel.Top = currentY
                    criteriaLabel.Width = 48
                    criteriaLabel.Height = 13
                    criteriaLabel.Text = "Failed"
                    criteriaLabel.Font = tinyFont
                    criteriaLabel.TextAlign = ContentAlignment.MiddleRight
                    criteriaLabel.Parent = criteriaGroup
                Else
                    Dim criteriaLabel As Label
                    ' When the first row is not a title, the Passed and Failed headings go at
                    ' y=10, just under the caption, and data rows start at y=26 instead of 16.
                    If isFirst Then 'if the first item is not a title then add the title row
                        criteriaLabel = New Label
                        criteriaLabel.AutoSize = False
                        criteriaLabel.Left = 160
                        criteriaLabel.Top = 10
                        criteriaLabel.Width = 48
                        criteriaLabel.Height = 13
                        criteriaLabel.Text = "Passed"
                        criteriaLabel.Font = tinyFont
                        criteriaLabel.TextAlign = ContentAlignment.MiddleRight
                        criteriaLabel.Parent = criteriaGroup
                        criteriaLabel = New Label
                        criteriaLabel.AutoSize = False
                        criteriaLabel.Left = 208
                        criteriaLabel.Top = 10
                        criteriaLabel.Width = 48
                        criteriaLabel.Height = 13
                        criteriaLabel.Text = "Failed"
                        criteriaLabel.Font = tinyFont
                        criteriaLabel.TextAlign = ContentAlignment.MiddleRight
                        criteriaLabel.Parent = criteriaGroup
                        currentY = 26
                    End If
                    criteriaLabel = New Label
                    criteriaLabel.AutoSize = False
                    criteriaLabel.Left = 8
                    criteriaLabel.Top = currentY
                    criteriaLabel.Width = 148
                    criteriaLabel.Height = 13
                    criteriaLabel.Text = result.text
                    criteriaLabel.Parent = criteriaGroup
                    If Not result.toolTip = "" Then HelpToolTip.SetToolTip(criteriaLabel, result.toolTip)
                    criteriaLabel = New Label
                    criteriaLabel.AutoSize = False
                    criteriaLabel.Left = 160
                    criteriaLabel.Top = currentY
                    criteriaLabel.Width = 48
                    criteriaLabel.Height = 13
                    criteriaLabel.Text = result.passValue.ToString()
                    criteriaLabel.TextAlign = ContentAlignment.MiddleRight
                    ' Two checks run in order, so the fails test wins. Passes 0 with fails 2 shows
                    ' red; passes 0 with fails 0 shows green; passes 5 with fails 0 shows green;
                    ' passes 5 with fails 2 keeps the default colour.
                    If result.passValue = 0 Then criteriaLabel.ForeColor = System.Drawing.Color.Red
                    If result.failValue = 0 Then criteriaLabel.ForeColor = System.Drawing.Color.MediumSeaGreen
                    criteriaLabel.Parent = criteriaGroup
                    If Not result.toolTip = "" Then HelpToolTip.SetToolTip(criteriaLabel, result.toolTip)
                    criteriaLabel = New Label
                    criteriaLabel.AutoSize = False
                    criteriaLabel.Left = 208
                    criteriaLabel.Top = currentY
                    criteriaLabel.Width = 48
                    criteriaLabel.Height = 13
                    criteriaLabel.Text = result.failValue.ToString()
                    criteriaLabel.TextAlign = ContentAlignment.MiddleRight
                    ' The fail count is green only when it is 0 and red for any other value.
                    If result.failValue = 0 Then criteriaLabel.ForeColor = System.Drawing.Color.MediumSeaGreen Else criteriaLabel.ForeColor = System.Drawing.Color.Red
                    criteriaLabel.Parent = criteriaGroup
                    If Not result.toolTip = "" Then HelpToolTip.SetToolTip(criteriaLabel, result.toolTip)
                End If
                ' Criteria rows use a compact 13px pitch, one text line each.
                currentY += 13
                isFirst = False
            Next
            criteriaGroup.Height = currentY + 4
            scrnY += criteriaGroup.Height
        End If


        'display the payment related information
        If MoneyList.Count > 0 Then
            scrnY += 4
            Dim paymentGroup As New GroupBox 'define a new group box
            paymentGroup.Parent = tab.OutputPanel 'and add it to the output panel
            paymentGroup.Text = "Payment"
            paymentGroup.Top = scrnY
            paymentGroup.Left = 8
            paymentGroup.Width = 260
            currentY = 16
            For Each result As MoneyValue In MoneyList  'create a row for each selection in the collection
                Dim paymentText As New Label
                paymentText.AutoSize = True
                paymentText.Text = result.text
                paymentText.Parent = paymentGroup
                paymentText.Top = currentY
                If result.title Then 'display title fonts and spacing if it is a title
                    ' Titles may wrap to two lines within 248px. The advance below uses the
                    ' resulting height.
                    paymentText.MaximumSize = New Size(248, 26)
                    paymentText.Left = 6
                    If result.highlight Then
                        paymentText.Font = tinyFont
                        currentY += paymentText.Height + 3
                    Else
                        currentY += paymentText.Height + 6
                    End If
                Else
                    ' A width of 160 keeps the text left of the amount column, which starts at
                    ' x=160.
                    paymentText.MaximumSize = New Size(160, 26)
                    If paymentText.Height < 20 Then paymentText.Top = currentY + 6
                    paymentText.Left = 8
                    If Not result.toolTip = "" Then HelpToolTip.SetToolTip(paymentText, result.toolTip)
                    Dim paymentValue As New Label
                    paymentValue.AutoSize = False
                    ' The pound sign is a literal in the custom format, with two decimals: 12.5
                    ' shows "£12.50" and -3 shows "-£3.00".
                    paymentValue.Text = result.amount.ToString("£0.00")
                    paymentValue.Parent = paymentGroup
                    paymentValue.Left = 160
                    paymentValue.Top = currentY
                    paymentValue.Width = 98
                    paymentValue.Height = 26
                    paymentValue.Font = smallFont
                    ' Highlighted amounts go green at zero or below and red above zero. Plain
                    ' amounts are red at zero or below and otherwise uncoloured.
                    If result.highlight Then
                        If result.amount <= 0 Then
                            paymentValue.ForeColor = System.Drawing.Color.MediumSeaGreen
                        Else
                            paymentValue.ForeColor = System.Drawing.Color.Red
                        End If
                    Else
                        If result.amount <= 0 Then
                            paymentValue.ForeColor = System.Drawing.Color.Red
                        End If
                    End If
                    If Not result.toolTip = "" Then HelpToolTip.SetToolTip(paymentValue, result.toolTip)
                    paymentValue.TextAlign = ContentAlignment.MiddleRight
                    ' Same fixed 32px pitch as the summary data rows.
                    currentY += 32
                End If
            Next
            ' The annual flag gates the whole block, so a period budget added on its own is never
            ' drawn. The bars are fields reused across calls, so render only re-parents and
            ' repositions them.
            If ShowAnnualBudget Then
                Dim paymentText As New Label
                paymentText.AutoSize = False
                paymentText.Text = "Budget used"
                paymentText.Parent = paymentGroup
                paymentText.Top = currentY
                paymentText.Width = 248
                paymentText.Height = 13
                paymentText.Left = 6
                currentY += 16
                If ShowPeriodBudget Then
                    paymentText = New Label
                    paymentText.Text = "for the audit period"
                    paymentText.Parent = paymentGroup
                    paymentText.Left = 8
                    paymentText.Top = currentY
                    paymentText.Width = 130
                    paymentText.Height = 13
                    ' BringToFront keeps the bar above any label it overlaps in the group's
                    ' z-order.
                    PeriodBudgetBar.Parent = paymentGroup
                    PeriodBudgetBar.BringToFront()
                    PeriodBudgetBar.Left = 150
                    PeriodBudgetBar.Height = 20
                    PeriodBudgetBar.Top = currentY
                    currentY += 24
                    ' Payment as a whole percentage of budget, rounded by Convert.ToInt32 to the
                    ' nearest integer (ties go to even). For example, payment 50 with budget 200
                    ' gives 25.
                    Dim PeriodProgress As Integer = Convert.ToInt32((100 * PeriodPayment) / PeriodBudget)
                    PeriodBudgetBar.ProgressBarColor = Colours.darkBlue
                    ' Over budget, the bar shows the budget as a share of the payment instead. For
                    ' example, payment 300 with budget 200 gives 150, then 10000/150 = 66.67,
                    ' which CInt rounds to 67; the back colour turns red and the tooltip gains an
                    ' "Over Budget" line.
                    If PeriodProgress > 100 Then
                        PeriodBudgetBar.Value = CInt(10000 / PeriodProgress)
                        PeriodBudgetBar.BackColor = System.Drawing.Color.Red
                        HelpToolTip.SetToolTip(PeriodBudgetBar, "Over Budget" & vbCrLf & "Current payment for this period: " & PeriodPayment.ToString("£0.00") & vbCrLf & "Budget for this period: " & PeriodBudget.ToString("£0.00"))
                    Else
                        ' Within budget the bar value is the percentage itself, 0 to 100, on the
                        ' light background.
                        PeriodBudgetBar.BackColor = Colours.lightBlueGrey
                        PeriodBudgetBar.Value = PeriodProgress
                        HelpToolTip.SetToolTip(PeriodBudgetBar, "Current payment for this period: " & PeriodPayment.ToString("£0.00") & vbCrLf & "Budget for this period: " & PeriodBudget.ToString("£0.00"))
                    End If
                End If
                paymentText = New Label
                paymentText.Text = "for this year"
                paymentText.Parent = paymentGroup
                paymentText.Left = 8
                paymentText.Top = currentY
                paymentText.Width = 130
                paymentText.Height = 13
                AnnualBudgetBar.Parent = paymentGroup
                AnnualBudgetBar.BringToFront()
                AnnualBudgetBar.Left = 150
                AnnualBudgetBar.Height = 20
                AnnualBudgetBar.Top = currentY
                ' Same calculation as the period bar, using the annual figures: payment 900 with
                ' budget 1200 gives 75, and payment 1500 with budget 1200 gives 125, drawn as 80
                ' on red.
                Dim AnnualProgress As Integer = Convert.ToInt32((100 * AnnualPayment) / AnnualBudget)
                AnnualBudgetBar.ProgressBarColor = Colours.darkBlue
                If AnnualProgress > 100 Then
                    AnnualBudgetBar.Value = CInt(10000 / AnnualProgress)
                    AnnualBudgetBar.BackColor = System.Drawing.Color.Red
                    HelpToolTip.SetToolTip(AnnualBudgetBar, "Over Budget" & vbCrLf & "Current payment for this year: " & AnnualPayment.ToString("£0.00") & vbCrLf & "Budget for this year: " & AnnualBudget.ToString("£0.00"))
                Else
                    AnnualBudgetBar.BackColor = Colours.lightBlueGrey
                    AnnualBudgetBar.Value = AnnualProgress
                    HelpToolTip.SetToolTip(AnnualBudgetBar, "Current payment for this year: " & AnnualPayment.ToString("£0.00") & vbCrLf & "Budget for this year: " & AnnualBudget.ToString("£0.00"))
                End If
                ' Each bar row takes 24px: the 20px bar plus a 4px gap.
                currentY += 24
            End If
            paymentGroup.Height = currentY + 4
            scrnY += paymentGroup.Height
        End If


        'display the results legend
        If IconList.Count > 0 Then
            scrnY += 4
            Dim iconGroup As New GroupBox 'define a new group box
            iconGroup.Parent = tab.OutputPanel 'and add it to the output panel
            iconGroup.Text = "Legend"
            iconGroup.Top = scrnY
            iconGroup.Left = 8
            iconGroup.Width = 260
            ' The legend is the last group, so scrnY is not advanced after it.
            currentY = 16
            For Each result As IconDisplay In IconList  'create a row for each selection in the collection
                If result.title Then
                    Dim iconLabel As New Label
                    iconLabel.Parent = iconGroup
                    iconLabel.Top = currentY
                    iconLabel.Left = 6
                    iconLabel.Width = 240
                    ' Text over 33 characters gets a two-line, 26px label and an extra 13px
                    ' advance. For example, a 40-character title consumes 37px instead of 24.
                    If result.text.Length > 33 Then
                        iconLabel.Height = 26
                        currentY += 13
                    Else
                        iconLabel.Height = 13
                    End If
                    iconLabel.Text = result.text
                    iconLabel.Font = tinyFont
                    currentY += 24
                Else
                    ' GreyArrow rows show no image. Their italic text is indented to x=10 and
                    ' nudged down 3px to line up with the image rows.
                    If result.icon = TreeIcon._00_GreyArrow Then
                        Dim iconLabel As New Label
                        iconLabel.Parent = iconGroup
                        iconLabel.Top = currentY + 3
                        iconLabel.Left = 10
                        iconLabel.Width = 240
                        If result.text.Length > 33 Then
                            iconLabel.Height = 26
                            currentY += 13
                        Else
                            iconLabel.Height = 13
                        End If
                        iconLabel.Text = result.text
                        iconLabel.Font = tinyItalic
                        If Not result.toolTip = "" Then HelpToolTip.SetToolTip(iconLabel, result.toolTip)
                    Else
                        Dim iconImage As New PictureBox
                        iconImage.Parent = iconGroup
                        iconImage.Left = 10
                        iconImage.Top = currentY
                        iconImage.Width = 16
                        iconImage.Height = 16
                        ' The enum's integer value is used directly as the image index, so
                        ' TreeIcon's order has to match the order of images in the tab's list.
                        iconImage.Image = tab.getImageList().Images(CInt(result.icon))
                        Dim iconLabel As New Label
                        iconLabel.Parent = iconGroup
                        iconLabel.Top = currentY + 3
                        iconLabel.Left = 26
                        iconLabel.Width = 224
                        ' The "- " prefix and x=26 place the text just right of the 16px icon at
                        ' x=10.
                        iconLabel.Text = "- " & result.text
                        If Not result.toolTip = "" Then HelpToolTip.SetToolTip(iconLabel, result.toolTip)
                    End If
                    ' Every non-title legend row advances 24px, plus the extra 13px when a long
                    ' GreyArrow row wraps.
                    currentY += 24
                End If
            Next
            iconGroup.Height = currentY + 4
        End If
    End Sub

    ''' <summary>
    ''' Tooltip delays are in milliseconds. AutoPopDelay keeps balloons open long enough to read the
    ''' multi-line budget tooltips.
    ''' </summary>
    Public Sub New()
        HelpToolTip.AutoPopDelay = 20000
        HelpToolTip.InitialDelay = 1000
        HelpToolTip.IsBalloon = True
    End Sub

End Class

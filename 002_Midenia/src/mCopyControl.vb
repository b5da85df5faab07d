''' <summary>
''' Builds a new control that imitates a given one, for duplicating controls at run time.
''' CopyControl tests the runtime type against a fixed chain of GrapeCity and WinForms control
''' types, creates a fresh instance of the first match and copies a hand-picked set of layout,
''' appearance and behaviour properties onto it. The result is not parented, named or wired to
''' events, so the caller must add it to a container. Types outside the chain yield Nothing.
''' </summary>
Module mCopyControl
    ''' <summary>
    ''' Returns a control of the same type as ctl. Only the properties assigned in its branch carry
    ''' over, so any other setting on the source stays at the new control's default. Passing Nothing
    ''' matches no branch and returns Nothing.
    ''' </summary>
    Public Function CopyControl(ctl As Control) As Control
        If TypeOf (ctl) Is GrapeCity.Win.Buttons.GcButton Then
            Dim Source As GrapeCity.Win.Buttons.GcButton
            Dim NewControl As GrapeCity.Win.Buttons.GcButton

            ' Assigning the Control to the typed variable relies on an implicit narrowing
            ' conversion, which succeeds only because the TypeOf test above has already confirmed
            ' the type; every branch follows this pattern.
            Source = ctl
            NewControl = New GrapeCity.Win.Buttons.GcButton

            NewControl.BackColor = Source.BackColor
            NewControl.Cursor = Source.Cursor
            NewControl.Font = Source.Font
            NewControl.ForeColor = Source.ForeColor
            ' Location is copied unchanged, so if the copy is added to the same container it sits
            ' exactly over the source until the caller moves it.
            NewControl.Location = Source.Location
            NewControl.Margin = Source.Margin
            NewControl.Size = Source.Size
            NewControl.TabIndex = Source.TabIndex
            NewControl.TabStop = Source.TabStop
            NewControl.Text = Source.Text
            NewControl.UseVisualStyleBackColor = Source.UseVisualStyleBackColor

            Return NewControl
        ElseIf TypeOf (ctl) Is GrapeCity.Win.Buttons.GcLabel Then
            Dim Source As GrapeCity.Win.Buttons.GcLabel
            Dim NewControl As GrapeCity.Win.Buttons.GcLabel

            Source = ctl
            NewControl = New GrapeCity.Win.Buttons.GcLabel

            NewControl.AutoSize = Source.AutoSize
            NewControl.BorderStyle = Source.BorderStyle
            NewControl.Font = Source.Font
            NewControl.ForeColor = Source.ForeColor
            NewControl.GradientEffect = Source.GradientEffect
            NewControl.Location = Source.Location
            NewControl.Margin = Source.Margin
            NewControl.Size = Source.Size
            NewControl.TabIndex = Source.TabIndex
            NewControl.Text = Source.Text
            NewControl.TextHAlign = Source.TextHAlign
            NewControl.TextVAlign = Source.TextVAlign

            Return NewControl
        ElseIf TypeOf (ctl) Is GrapeCity.Win.Editors.GcTextBox Then
            Dim Source As GrapeCity.Win.Editors.GcTextBox
            Dim NewControl As GrapeCity.Win.Editors.GcTextBox

            Source = ctl
            NewControl = New GrapeCity.Win.Editors.GcTextBox

            NewControl.BackColor = Source.BackColor
            NewControl.BorderStyle = Source.BorderStyle
            NewControl.ContentAlignment = Source.ContentAlignment
            NewControl.ContextMenuStrip = Source.ContextMenuStrip
            NewControl.Cursor = Source.Cursor
            NewControl.Ellipsis = Source.Ellipsis
            NewControl.Enabled = Source.Enabled
            NewControl.Font = Source.Font
            NewControl.ForeColor = Source.ForeColor
            NewControl.HighlightText = Source.HighlightText
            NewControl.Location = Source.Location
            NewControl.Margin = Source.Margin
            NewControl.MaxLength = Source.MaxLength
            NewControl.MaxLengthUnit = Source.MaxLengthUnit
            NewControl.ReadOnly = Source.ReadOnly
            NewControl.Size = Source.Size
            NewControl.TabIndex = Source.TabIndex
            NewControl.TabStop = Source.TabStop

            ' Unlike the button and label branches, Text is not transferred here, so the copy does
            ' not carry the source's current input.
            Return NewControl
        ElseIf TypeOf (ctl) Is GrapeCity.Win.Buttons.GcCheckBox Then
            Dim Source As GrapeCity.Win.Buttons.GcCheckBox
            Dim NewControl As GrapeCity.Win.Buttons.GcCheckBox

            Source = ctl
            NewControl = New GrapeCity.Win.Buttons.GcCheckBox

            NewControl.Enabled = Source.Enabled
            NewControl.Font = Source.Font
            NewControl.Location = Source.Location
            NewControl.Margin = Source.Margin
            NewControl.Size = Source.Size
            NewControl.TabIndex = Source.TabIndex
            NewControl.TabStop = Source.TabStop
            NewControl.Text = Source.Text

            Return NewControl
        ElseIf TypeOf (ctl) Is GrapeCity.Win.Editors.GcComboBox Then
            Dim Source As GrapeCity.Win.Editors.GcComboBox
            Dim NewControl As GrapeCity.Win.Editors.GcComboBox

            Source = ctl
            NewControl = New GrapeCity.Win.Editors.GcComboBox

            NewControl.BackColor = Source.BackColor
            NewControl.BorderStyle = Source.BorderStyle
            NewControl.ContentAlignment = Source.ContentAlignment
            NewControl.ContextMenuStrip = Source.ContextMenuStrip
            NewControl.Cursor = Source.Cursor
            ' These sub-object settings are copied value by value onto the new control's own
            ' DropDown, ListHeaderPane and Spin rather than replacing those objects.
            NewControl.DropDown.AllowResize = Source.DropDown.AllowResize
            NewControl.DropDownStyle = Source.DropDownStyle
            NewControl.Font = Source.Font
            NewControl.ForeColor = Source.ForeColor
            NewControl.HighlightText = Source.HighlightText
            NewControl.ListHeaderPane.Visible = Source.ListHeaderPane.Visible
            NewControl.Location = Source.Location
            NewControl.Margin = Source.Margin
            NewControl.MaxDropDownItems = Source.MaxDropDownItems
            NewControl.MaxLength = Source.MaxLength
            NewControl.MaxLengthUnit = Source.MaxLengthUnit
            NewControl.ReadOnly = Source.ReadOnly
            NewControl.Size = Source.Size
            NewControl.Spin.Wrap = Source.Spin.Wrap
            NewControl.TabIndex = Source.TabIndex
            NewControl.TabStop = Source.TabStop

            ' DataTable.Copy duplicates structure and rows, so editing one combo's list leaves the
            ' other untouched. Source.DataSource must be a DataTable: Nothing makes Copy throw a
            ' NullReferenceException, any other type makes CType throw, and neither is caught
            ' here.
            Dim NewTable As DataTable
            NewTable = CType(Source.DataSource, DataTable).Copy()
            NewControl.DataSource = NewTable

            NewControl.ValueSubItemIndex = Source.ValueSubItemIndex
            NewControl.TextSubItemIndex = Source.TextSubItemIndex
            NewControl.UseCompatibleDrawing = Source.UseCompatibleDrawing

            ' Columns are rebuilt one by one with only DataPropertyName, Visible and Width, so
            ' every other column setting starts at its default; they are appended in source order,
            ' so column i of the copy corresponds to column i of the source.
            For i As Integer = 0 To Source.ListColumns.Count - 1
                Dim Column As GrapeCity.Win.Editors.ListColumn
                Column = New GrapeCity.Win.Editors.ListColumn

                Column.DataPropertyName = Source.ListColumns(i).DataPropertyName
                Column.Visible = Source.ListColumns(i).Visible
                Column.Width = Source.ListColumns(i).Width

                NewControl.ListColumns.Add(Column)
            Next


            Return NewControl
        ElseIf TypeOf (ctl) Is Label AndAlso Not TypeOf (ctl) Is LinkLabel Then
            Dim Source As Label
            Dim NewControl As Label

            Source = ctl
            NewControl = New Label

            NewControl.AutoSize = Source.AutoSize
            NewControl.Font = Source.Font
            NewControl.ForeColor = Source.ForeColor
            NewControl.Location = Source.Location
            NewControl.Size = Source.Size
            NewControl.TabIndex = Source.TabIndex
            NewControl.Text = Source.Text

            Return NewControl
        ElseIf TypeOf (ctl) Is LinkLabel Then
            Dim Source As LinkLabel
            Dim NewControl As LinkLabel

            Source = ctl
            NewControl = New LinkLabel

            NewControl.ActiveLinkColor = Source.ActiveLinkColor
            NewControl.Font = Source.Font
            NewControl.LinkColor = Source.LinkColor
            NewControl.Location = Source.Location
            NewControl.Size = Source.Size
            NewControl.TabIndex = Source.TabIndex
            NewControl.TabStop = Source.TabStop
            NewControl.Text = Source.Text
            NewControl.VisitedLinkColor = Source.VisitedLinkColor

            Return NewControl
        ElseIf TypeOf (ctl) Is PictureBox Then
            Dim Source As PictureBox
            Dim NewControl As PictureBox

            Source = ctl
            NewControl = New PictureBox

            NewControl.BorderStyle = Source.BorderStyle
            NewControl.ContextMenuStrip = Source.ContextMenuStrip
            NewControl.Cursor = Source.Cursor
            NewControl.Location = Source.Location
            NewControl.Size = Source.Size
            NewControl.SizeMode = Source.SizeMode
            NewControl.TabIndex = Source.TabIndex

            Return NewControl
        ElseIf TypeOf (ctl) Is Panel Then
            Dim Source As Panel
            Dim NewControl As Panel

            Source = ctl
            NewControl = New Panel

            NewControl.Location = Source.Location
            NewControl.Margin = Source.Margin
            NewControl.Size = Source.Size
            NewControl.TabIndex = Source.TabIndex

            Return NewControl
        End If

        ' Reached for every type not matched above; callers must check for Nothing.
        Return Nothing
    End Function
End Module

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tpIntegerGenerator = New System.Windows.Forms.TabPage
        Me.lblIntGen_LastUpdated = New System.Windows.Forms.Label
        Me.lvIntGen_Results = New System.Windows.Forms.ListView
        Me.chIntGen_Integer = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.btnIntGen_GetIntegers = New System.Windows.Forms.Button
        Me.txtIntGen_RandomizationDate = New System.Windows.Forms.TextBox
        Me.txtIntGen_RandomizationIdentifier = New System.Windows.Forms.TextBox
        Me.comboIntGen_RandomizationMethod = New System.Windows.Forms.ComboBox
        Me.lblIntGen_RandomizationMethod = New System.Windows.Forms.Label
        Me.txtIntGen_MaxValue = New System.Windows.Forms.TextBox
        Me.lblIntGen_MaxValue = New System.Windows.Forms.Label
        Me.txtIntGen_MinValue = New System.Windows.Forms.TextBox
        Me.lblIntGen_MinValue = New System.Windows.Forms.Label
        Me.txtIntGen_Quantity = New System.Windows.Forms.TextBox
        Me.lblIntGen_Quantity = New System.Windows.Forms.Label
        Me.tpSequenceGenerator = New System.Windows.Forms.TabPage
        Me.lblSeqGen_LastUpdated = New System.Windows.Forms.Label
        Me.lvSeqGen_Results = New System.Windows.Forms.ListView
        Me.chSeqGen_Integer = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.btnSeqGen_GetSequence = New System.Windows.Forms.Button
        Me.txtSeqGen_RandomizationDate = New System.Windows.Forms.TextBox
        Me.txtSeqGen_RandomizationIdentifier = New System.Windows.Forms.TextBox
        Me.comboSeqGen_RandomizationMethod = New System.Windows.Forms.ComboBox
        Me.lblSeqGen_RandomizationMethod = New System.Windows.Forms.Label
        Me.txtSeqGen_MaxValue = New System.Windows.Forms.TextBox
        Me.lblSeqGen_MaxValue = New System.Windows.Forms.Label
        Me.txtSeqGen_MinValue = New System.Windows.Forms.TextBox
        Me.lblSeqGen_MinValue = New System.Windows.Forms.Label
        Me.tpStringGenerator = New System.Windows.Forms.TabPage
        Me.lblStrGen_LastUpdated = New System.Windows.Forms.Label
        Me.pnlStrGen_EnsureUnique = New System.Windows.Forms.Panel
        Me.radStrGen_EnsureUnique_No = New System.Windows.Forms.RadioButton
        Me.radStrGen_EnsureUnique_Yes = New System.Windows.Forms.RadioButton
        Me.lblStrGen_EnsureUnique = New System.Windows.Forms.Label
        Me.pnlStrGen_AllowLowercaseAlpha = New System.Windows.Forms.Panel
        Me.radStrGen_AllowLowercaseAlpha_No = New System.Windows.Forms.RadioButton
        Me.radStrGen_AllowLowercaseAlpha_Yes = New System.Windows.Forms.RadioButton
        Me.lblStrGen_AllowLowercaseAlpha = New System.Windows.Forms.Label
        Me.pnlStrGen_AllowUppercaseAlpha = New System.Windows.Forms.Panel
        Me.radStrGen_AllowUppercaseAlpha_No = New System.Windows.Forms.RadioButton
        Me.radStrGen_AllowUppercaseAlpha_Yes = New System.Windows.Forms.RadioButton
        Me.lblStrGen_AllowUppercaseAlpha = New System.Windows.Forms.Label
        Me.pnlStrGen_AllowNumbers = New System.Windows.Forms.Panel
        Me.radStrGen_AllowNumbers_No = New System.Windows.Forms.RadioButton
        Me.radStrGen_AllowNumbers_Yes = New System.Windows.Forms.RadioButton
        Me.lvStrGen_Results = New System.Windows.Forms.ListView
        Me.chStrGen_String = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.btnStrGen_GetStrings = New System.Windows.Forms.Button
        Me.txtStrGen_RandomizationDate = New System.Windows.Forms.TextBox
        Me.txtStrGen_RandomizationIdentifier = New System.Windows.Forms.TextBox
        Me.comboStrGen_RandomizationMethod = New System.Windows.Forms.ComboBox
        Me.lblStrGen_RandomizationMethod = New System.Windows.Forms.Label
        Me.lblStrGen_AllowNumbers = New System.Windows.Forms.Label
        Me.txtStrGen_StringLength = New System.Windows.Forms.TextBox
        Me.lblStrGen_StringLength = New System.Windows.Forms.Label
        Me.txtStrGen_Quantity = New System.Windows.Forms.TextBox
        Me.lblStrGen_Quantity = New System.Windows.Forms.Label
        Me.tpQuotaChecker = New System.Windows.Forms.TabPage
        Me.lblQuoChk_LastUpdated = New System.Windows.Forms.Label
        Me.lvQuoChk_Results = New System.Windows.Forms.ListView
        Me.chQuoChk_Bits = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.btnQuoChk_GetRemainingBits = New System.Windows.Forms.Button
        Me.txtQuoChk_IPAddress = New System.Windows.Forms.TextBox
        Me.lblQuoChk_IPAddress = New System.Windows.Forms.Label
        Me.lblQuoChk_IPAddress_Instructions = New System.Windows.Forms.Label
        Me.tabMain.SuspendLayout()
        Me.tpIntegerGenerator.SuspendLayout()
        Me.tpSequenceGenerator.SuspendLayout()
        Me.tpStringGenerator.SuspendLayout()
        Me.pnlStrGen_EnsureUnique.SuspendLayout()
        Me.pnlStrGen_AllowLowercaseAlpha.SuspendLayout()
        Me.pnlStrGen_AllowUppercaseAlpha.SuspendLayout()
        Me.pnlStrGen_AllowNumbers.SuspendLayout()
        Me.tpQuotaChecker.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabMain.Controls.Add(Me.tpIntegerGenerator)
        Me.tabMain.Controls.Add(Me.tpSequenceGenerator)
        Me.tabMain.Controls.Add(Me.tpStringGenerator)
        Me.tabMain.Controls.Add(Me.tpQuotaChecker)
        Me.tabMain.Location = New System.Drawing.Point(8, 8)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(527, 296)
        Me.tabMain.TabIndex = 0
        '
        'tpIntegerGenerator
        '
        Me.tpIntegerGenerator.Controls.Add(Me.lblIntGen_LastUpdated)
        Me.tpIntegerGenerator.Controls.Add(Me.lvIntGen_Results)
        Me.tpIntegerGenerator.Controls.Add(Me.btnIntGen_GetIntegers)
        Me.tpIntegerGenerator.Controls.Add(Me.txtIntGen_RandomizationDate)
        Me.tpIntegerGenerator.Controls.Add(Me.txtIntGen_RandomizationIdentifier)
        Me.tpIntegerGenerator.Controls.Add(Me.comboIntGen_RandomizationMethod)
        Me.tpIntegerGenerator.Controls.Add(Me.lblIntGen_RandomizationMethod)
        Me.tpIntegerGenerator.Controls.Add(Me.txtIntGen_MaxValue)
        Me.tpIntegerGenerator.Controls.Add(Me.lblIntGen_MaxValue)
        Me.tpIntegerGenerator.Controls.Add(Me.txtIntGen_MinValue)
        Me.tpIntegerGenerator.Controls.Add(Me.lblIntGen_MinValue)
        Me.tpIntegerGenerator.Controls.Add(Me.txtIntGen_Quantity)
        Me.tpIntegerGenerator.Controls.Add(Me.lblIntGen_Quantity)
        Me.tpIntegerGenerator.Location = New System.Drawing.Point(4, 22)
        Me.tpIntegerGenerator.Name = "tpIntegerGenerator"
        Me.tpIntegerGenerator.Padding = New System.Windows.Forms.Padding(3)
        Me.tpIntegerGenerator.Size = New System.Drawing.Size(519, 270)
        Me.tpIntegerGenerator.TabIndex = 0
        Me.tpIntegerGenerator.Text = "Integer Generator"
        Me.tpIntegerGenerator.UseVisualStyleBackColor = True
        '
        'lblIntGen_LastUpdated
        '
        Me.lblIntGen_LastUpdated.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblIntGen_LastUpdated.Location = New System.Drawing.Point(272, 232)
        Me.lblIntGen_LastUpdated.Name = "lblIntGen_LastUpdated"
        Me.lblIntGen_LastUpdated.Size = New System.Drawing.Size(231, 24)
        Me.lblIntGen_LastUpdated.TabIndex = 9
        Me.lblIntGen_LastUpdated.Text = "Last Updated: N/A"
        Me.lblIntGen_LastUpdated.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvIntGen_Results
        '
        Me.lvIntGen_Results.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvIntGen_Results.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chIntGen_Integer})
        Me.lvIntGen_Results.GridLines = True
        Me.lvIntGen_Results.Location = New System.Drawing.Point(272, 16)
        Me.lvIntGen_Results.Name = "lvIntGen_Results"
        Me.lvIntGen_Results.Size = New System.Drawing.Size(231, 216)
        Me.lvIntGen_Results.TabIndex = 8
        Me.lvIntGen_Results.UseCompatibleStateImageBehavior = False
        Me.lvIntGen_Results.View = System.Windows.Forms.View.Details
        '
        'chIntGen_Integer
        '
        Me.chIntGen_Integer.Text = "Integer"
        Me.chIntGen_Integer.Width = 175
        '
        'btnIntGen_GetIntegers
        '
        Me.btnIntGen_GetIntegers.Location = New System.Drawing.Point(168, 232)
        Me.btnIntGen_GetIntegers.Name = "btnIntGen_GetIntegers"
        Me.btnIntGen_GetIntegers.Size = New System.Drawing.Size(88, 24)
        Me.btnIntGen_GetIntegers.TabIndex = 7
        Me.btnIntGen_GetIntegers.Text = "Get Integers"
        Me.btnIntGen_GetIntegers.UseVisualStyleBackColor = True
        '
        'txtIntGen_RandomizationDate
        '
        Me.txtIntGen_RandomizationDate.Location = New System.Drawing.Point(152, 136)
        Me.txtIntGen_RandomizationDate.MaxLength = 100
        Me.txtIntGen_RandomizationDate.Name = "txtIntGen_RandomizationDate"
        Me.txtIntGen_RandomizationDate.Size = New System.Drawing.Size(104, 21)
        Me.txtIntGen_RandomizationDate.TabIndex = 6
        Me.txtIntGen_RandomizationDate.Visible = False
        '
        'txtIntGen_RandomizationIdentifier
        '
        Me.txtIntGen_RandomizationIdentifier.Location = New System.Drawing.Point(152, 112)
        Me.txtIntGen_RandomizationIdentifier.MaxLength = 100
        Me.txtIntGen_RandomizationIdentifier.Name = "txtIntGen_RandomizationIdentifier"
        Me.txtIntGen_RandomizationIdentifier.Size = New System.Drawing.Size(104, 21)
        Me.txtIntGen_RandomizationIdentifier.TabIndex = 5
        Me.txtIntGen_RandomizationIdentifier.Visible = False
        '
        'comboIntGen_RandomizationMethod
        '
        Me.comboIntGen_RandomizationMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboIntGen_RandomizationMethod.FormattingEnabled = True
        Me.comboIntGen_RandomizationMethod.Location = New System.Drawing.Point(152, 88)
        Me.comboIntGen_RandomizationMethod.Name = "comboIntGen_RandomizationMethod"
        Me.comboIntGen_RandomizationMethod.Size = New System.Drawing.Size(104, 21)
        Me.comboIntGen_RandomizationMethod.TabIndex = 4
        '
        'lblIntGen_RandomizationMethod
        '
        Me.lblIntGen_RandomizationMethod.Location = New System.Drawing.Point(8, 88)
        Me.lblIntGen_RandomizationMethod.Name = "lblIntGen_RandomizationMethod"
        Me.lblIntGen_RandomizationMethod.Size = New System.Drawing.Size(144, 21)
        Me.lblIntGen_RandomizationMethod.TabIndex = 6
        Me.lblIntGen_RandomizationMethod.Text = "Randomization Method:"
        Me.lblIntGen_RandomizationMethod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIntGen_MaxValue
        '
        Me.txtIntGen_MaxValue.Location = New System.Drawing.Point(152, 64)
        Me.txtIntGen_MaxValue.MaxLength = 11
        Me.txtIntGen_MaxValue.Name = "txtIntGen_MaxValue"
        Me.txtIntGen_MaxValue.Size = New System.Drawing.Size(104, 21)
        Me.txtIntGen_MaxValue.TabIndex = 3
        Me.txtIntGen_MaxValue.Text = "5"
        '
        'lblIntGen_MaxValue
        '
        Me.lblIntGen_MaxValue.Location = New System.Drawing.Point(8, 64)
        Me.lblIntGen_MaxValue.Name = "lblIntGen_MaxValue"
        Me.lblIntGen_MaxValue.Size = New System.Drawing.Size(144, 21)
        Me.lblIntGen_MaxValue.TabIndex = 4
        Me.lblIntGen_MaxValue.Text = "Maximum Integer Value:"
        Me.lblIntGen_MaxValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIntGen_MinValue
        '
        Me.txtIntGen_MinValue.Location = New System.Drawing.Point(152, 40)
        Me.txtIntGen_MinValue.MaxLength = 11
        Me.txtIntGen_MinValue.Name = "txtIntGen_MinValue"
        Me.txtIntGen_MinValue.Size = New System.Drawing.Size(104, 21)
        Me.txtIntGen_MinValue.TabIndex = 2
        Me.txtIntGen_MinValue.Text = "1"
        '
        'lblIntGen_MinValue
        '
        Me.lblIntGen_MinValue.Location = New System.Drawing.Point(8, 40)
        Me.lblIntGen_MinValue.Name = "lblIntGen_MinValue"
        Me.lblIntGen_MinValue.Size = New System.Drawing.Size(144, 21)
        Me.lblIntGen_MinValue.TabIndex = 2
        Me.lblIntGen_MinValue.Text = "Minimum Integer Value:"
        Me.lblIntGen_MinValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIntGen_Quantity
        '
        Me.txtIntGen_Quantity.Location = New System.Drawing.Point(152, 16)
        Me.txtIntGen_Quantity.MaxLength = 5
        Me.txtIntGen_Quantity.Name = "txtIntGen_Quantity"
        Me.txtIntGen_Quantity.Size = New System.Drawing.Size(104, 21)
        Me.txtIntGen_Quantity.TabIndex = 1
        Me.txtIntGen_Quantity.Text = "1"
        '
        'lblIntGen_Quantity
        '
        Me.lblIntGen_Quantity.Location = New System.Drawing.Point(8, 16)
        Me.lblIntGen_Quantity.Name = "lblIntGen_Quantity"
        Me.lblIntGen_Quantity.Size = New System.Drawing.Size(144, 21)
        Me.lblIntGen_Quantity.TabIndex = 0
        Me.lblIntGen_Quantity.Text = "Quantity of Integers:"
        Me.lblIntGen_Quantity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tpSequenceGenerator
        '
        Me.tpSequenceGenerator.Controls.Add(Me.lblSeqGen_LastUpdated)
        Me.tpSequenceGenerator.Controls.Add(Me.lvSeqGen_Results)
        Me.tpSequenceGenerator.Controls.Add(Me.btnSeqGen_GetSequence)
        Me.tpSequenceGenerator.Controls.Add(Me.txtSeqGen_RandomizationDate)
        Me.tpSequenceGenerator.Controls.Add(Me.txtSeqGen_RandomizationIdentifier)
        Me.tpSequenceGenerator.Controls.Add(Me.comboSeqGen_RandomizationMethod)
        Me.tpSequenceGenerator.Controls.Add(Me.lblSeqGen_RandomizationMethod)
        Me.tpSequenceGenerator.Controls.Add(Me.txtSeqGen_MaxValue)
        Me.tpSequenceGenerator.Controls.Add(Me.lblSeqGen_MaxValue)
        Me.tpSequenceGenerator.Controls.Add(Me.txtSeqGen_MinValue)
        Me.tpSequenceGenerator.Controls.Add(Me.lblSeqGen_MinValue)
        Me.tpSequenceGenerator.Location = New System.Drawing.Point(4, 22)
        Me.tpSequenceGenerator.Name = "tpSequenceGenerator"
        Me.tpSequenceGenerator.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSequenceGenerator.Size = New System.Drawing.Size(519, 270)
        Me.tpSequenceGenerator.TabIndex = 1
        Me.tpSequenceGenerator.Text = "Sequence Generator"
        Me.tpSequenceGenerator.UseVisualStyleBackColor = True
        '
        'lblSeqGen_LastUpdated
        '
        Me.lblSeqGen_LastUpdated.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSeqGen_LastUpdated.Location = New System.Drawing.Point(272, 232)
        Me.lblSeqGen_LastUpdated.Name = "lblSeqGen_LastUpdated"
        Me.lblSeqGen_LastUpdated.Size = New System.Drawing.Size(216, 24)
        Me.lblSeqGen_LastUpdated.TabIndex = 20
        Me.lblSeqGen_LastUpdated.Text = "Last Updated: N/A"
        Me.lblSeqGen_LastUpdated.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvSeqGen_Results
        '
        Me.lvSeqGen_Results.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvSeqGen_Results.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chSeqGen_Integer})
        Me.lvSeqGen_Results.GridLines = True
        Me.lvSeqGen_Results.Location = New System.Drawing.Point(272, 16)
        Me.lvSeqGen_Results.Name = "lvSeqGen_Results"
        Me.lvSeqGen_Results.Size = New System.Drawing.Size(216, 216)
        Me.lvSeqGen_Results.TabIndex = 15
        Me.lvSeqGen_Results.UseCompatibleStateImageBehavior = False
        Me.lvSeqGen_Results.View = System.Windows.Forms.View.Details
        '
        'chSeqGen_Integer
        '
        Me.chSeqGen_Integer.Text = "Integer"
        Me.chSeqGen_Integer.Width = 160
        '
        'btnSeqGen_GetSequence
        '
        Me.btnSeqGen_GetSequence.Location = New System.Drawing.Point(168, 232)
        Me.btnSeqGen_GetSequence.Name = "btnSeqGen_GetSequence"
        Me.btnSeqGen_GetSequence.Size = New System.Drawing.Size(88, 24)
        Me.btnSeqGen_GetSequence.TabIndex = 14
        Me.btnSeqGen_GetSequence.Text = "Get Sequence"
        Me.btnSeqGen_GetSequence.UseVisualStyleBackColor = True
        '
        'txtSeqGen_RandomizationDate
        '
        Me.txtSeqGen_RandomizationDate.Location = New System.Drawing.Point(152, 112)
        Me.txtSeqGen_RandomizationDate.MaxLength = 100
        Me.txtSeqGen_RandomizationDate.Name = "txtSeqGen_RandomizationDate"
        Me.txtSeqGen_RandomizationDate.Size = New System.Drawing.Size(104, 21)
        Me.txtSeqGen_RandomizationDate.TabIndex = 13
        Me.txtSeqGen_RandomizationDate.Visible = False
        '
        'txtSeqGen_RandomizationIdentifier
        '
        Me.txtSeqGen_RandomizationIdentifier.Location = New System.Drawing.Point(152, 88)
        Me.txtSeqGen_RandomizationIdentifier.MaxLength = 100
        Me.txtSeqGen_RandomizationIdentifier.Name = "txtSeqGen_RandomizationIdentifier"
        Me.txtSeqGen_RandomizationIdentifier.Size = New System.Drawing.Size(104, 21)
        Me.txtSeqGen_RandomizationIdentifier.TabIndex = 12
        Me.txtSeqGen_RandomizationIdentifier.Visible = False
        '
        'comboSeqGen_RandomizationMethod
        '
        Me.comboSeqGen_RandomizationMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSeqGen_RandomizationMethod.FormattingEnabled = True
        Me.comboSeqGen_RandomizationMethod.Location = New System.Drawing.Point(152, 64)
        Me.comboSeqGen_RandomizationMethod.Name = "comboSeqGen_RandomizationMethod"
        Me.comboSeqGen_RandomizationMethod.Size = New System.Drawing.Size(104, 21)
        Me.comboSeqGen_RandomizationMethod.TabIndex = 11
        '
        'lblSeqGen_RandomizationMethod
        '
        Me.lblSeqGen_RandomizationMethod.Location = New System.Drawing.Point(8, 64)
        Me.lblSeqGen_RandomizationMethod.Name = "lblSeqGen_RandomizationMethod"
        Me.lblSeqGen_RandomizationMethod.Size = New System.Drawing.Size(144, 21)
        Me.lblSeqGen_RandomizationMethod.TabIndex = 19
        Me.lblSeqGen_RandomizationMethod.Text = "Randomization Method:"
        Me.lblSeqGen_RandomizationMethod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSeqGen_MaxValue
        '
        Me.txtSeqGen_MaxValue.Location = New System.Drawing.Point(152, 40)
        Me.txtSeqGen_MaxValue.MaxLength = 11
        Me.txtSeqGen_MaxValue.Name = "txtSeqGen_MaxValue"
        Me.txtSeqGen_MaxValue.Size = New System.Drawing.Size(104, 21)
        Me.txtSeqGen_MaxValue.TabIndex = 10
        Me.txtSeqGen_MaxValue.Text = "5"
        '
        'lblSeqGen_MaxValue
        '
        Me.lblSeqGen_MaxValue.Location = New System.Drawing.Point(8, 40)
        Me.lblSeqGen_MaxValue.Name = "lblSeqGen_MaxValue"
        Me.lblSeqGen_MaxValue.Size = New System.Drawing.Size(144, 21)
        Me.lblSeqGen_MaxValue.TabIndex = 17
        Me.lblSeqGen_MaxValue.Text = "Maximum Integer Value:"
        Me.lblSeqGen_MaxValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSeqGen_MinValue
        '
        Me.txtSeqGen_MinValue.Location = New System.Drawing.Point(152, 16)
        Me.txtSeqGen_MinValue.MaxLength = 11
        Me.txtSeqGen_MinValue.Name = "txtSeqGen_MinValue"
        Me.txtSeqGen_MinValue.Size = New System.Drawing.Size(104, 21)
        Me.txtSeqGen_MinValue.TabIndex = 9
        Me.txtSeqGen_MinValue.Text = "1"
        '
        'lblSeqGen_MinValue
        '
        Me.lblSeqGen_MinValue.Location = New System.Drawing.Point(8, 16)
        Me.lblSeqGen_MinValue.Name = "lblSeqGen_MinValue"
        Me.lblSeqGen_MinValue.Size = New System.Drawing.Size(144, 21)
        Me.lblSeqGen_MinValue.TabIndex = 15
        Me.lblSeqGen_MinValue.Text = "Minimum Integer Value:"
        Me.lblSeqGen_MinValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tpStringGenerator
        '
        Me.tpStringGenerator.Controls.Add(Me.lblStrGen_LastUpdated)
        Me.tpStringGenerator.Controls.Add(Me.pnlStrGen_EnsureUnique)
        Me.tpStringGenerator.Controls.Add(Me.lblStrGen_EnsureUnique)
        Me.tpStringGenerator.Controls.Add(Me.pnlStrGen_AllowLowercaseAlpha)
        Me.tpStringGenerator.Controls.Add(Me.lblStrGen_AllowLowercaseAlpha)
        Me.tpStringGenerator.Controls.Add(Me.pnlStrGen_AllowUppercaseAlpha)
        Me.tpStringGenerator.Controls.Add(Me.lblStrGen_AllowUppercaseAlpha)
        Me.tpStringGenerator.Controls.Add(Me.pnlStrGen_AllowNumbers)
        Me.tpStringGenerator.Controls.Add(Me.lvStrGen_Results)
        Me.tpStringGenerator.Controls.Add(Me.btnStrGen_GetStrings)
        Me.tpStringGenerator.Controls.Add(Me.txtStrGen_RandomizationDate)
        Me.tpStringGenerator.Controls.Add(Me.txtStrGen_RandomizationIdentifier)
        Me.tpStringGenerator.Controls.Add(Me.comboStrGen_RandomizationMethod)
        Me.tpStringGenerator.Controls.Add(Me.lblStrGen_RandomizationMethod)
        Me.tpStringGenerator.Controls.Add(Me.lblStrGen_AllowNumbers)
        Me.tpStringGenerator.Controls.Add(Me.txtStrGen_StringLength)
        Me.tpStringGenerator.Controls.Add(Me.lblStrGen_StringLength)
        Me.tpStringGenerator.Controls.Add(Me.txtStrGen_Quantity)
        Me.tpStringGenerator.Controls.Add(Me.lblStrGen_Quantity)
        Me.tpStringGenerator.Location = New System.Drawing.Point(4, 22)
        Me.tpStringGenerator.Name = "tpStringGenerator"
        Me.tpStringGenerator.Size = New System.Drawing.Size(519, 270)
        Me.tpStringGenerator.TabIndex = 2
        Me.tpStringGenerator.Text = "String Generator"
        Me.tpStringGenerator.UseVisualStyleBackColor = True
        '
        'lblStrGen_LastUpdated
        '
        Me.lblStrGen_LastUpdated.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStrGen_LastUpdated.Location = New System.Drawing.Point(272, 232)
        Me.lblStrGen_LastUpdated.Name = "lblStrGen_LastUpdated"
        Me.lblStrGen_LastUpdated.Size = New System.Drawing.Size(231, 24)
        Me.lblStrGen_LastUpdated.TabIndex = 34
        Me.lblStrGen_LastUpdated.Text = "Last Updated: N/A"
        Me.lblStrGen_LastUpdated.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlStrGen_EnsureUnique
        '
        Me.pnlStrGen_EnsureUnique.Controls.Add(Me.radStrGen_EnsureUnique_No)
        Me.pnlStrGen_EnsureUnique.Controls.Add(Me.radStrGen_EnsureUnique_Yes)
        Me.pnlStrGen_EnsureUnique.Location = New System.Drawing.Point(152, 136)
        Me.pnlStrGen_EnsureUnique.Name = "pnlStrGen_EnsureUnique"
        Me.pnlStrGen_EnsureUnique.Size = New System.Drawing.Size(104, 21)
        Me.pnlStrGen_EnsureUnique.TabIndex = 33
        '
        'radStrGen_EnsureUnique_No
        '
        Me.radStrGen_EnsureUnique_No.Checked = True
        Me.radStrGen_EnsureUnique_No.Location = New System.Drawing.Point(56, 0)
        Me.radStrGen_EnsureUnique_No.Name = "radStrGen_EnsureUnique_No"
        Me.radStrGen_EnsureUnique_No.Size = New System.Drawing.Size(48, 21)
        Me.radStrGen_EnsureUnique_No.TabIndex = 25
        Me.radStrGen_EnsureUnique_No.TabStop = True
        Me.radStrGen_EnsureUnique_No.Text = "No"
        Me.radStrGen_EnsureUnique_No.UseVisualStyleBackColor = True
        '
        'radStrGen_EnsureUnique_Yes
        '
        Me.radStrGen_EnsureUnique_Yes.Location = New System.Drawing.Point(4, 0)
        Me.radStrGen_EnsureUnique_Yes.Name = "radStrGen_EnsureUnique_Yes"
        Me.radStrGen_EnsureUnique_Yes.Size = New System.Drawing.Size(48, 21)
        Me.radStrGen_EnsureUnique_Yes.TabIndex = 24
        Me.radStrGen_EnsureUnique_Yes.Text = "Yes"
        Me.radStrGen_EnsureUnique_Yes.UseVisualStyleBackColor = True
        '
        'lblStrGen_EnsureUnique
        '
        Me.lblStrGen_EnsureUnique.Location = New System.Drawing.Point(8, 136)
        Me.lblStrGen_EnsureUnique.Name = "lblStrGen_EnsureUnique"
        Me.lblStrGen_EnsureUnique.Size = New System.Drawing.Size(144, 21)
        Me.lblStrGen_EnsureUnique.TabIndex = 32
        Me.lblStrGen_EnsureUnique.Text = "Ensure Strings Are Unique:"
        Me.lblStrGen_EnsureUnique.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlStrGen_AllowLowercaseAlpha
        '
        Me.pnlStrGen_AllowLowercaseAlpha.Controls.Add(Me.radStrGen_AllowLowercaseAlpha_No)
        Me.pnlStrGen_AllowLowercaseAlpha.Controls.Add(Me.radStrGen_AllowLowercaseAlpha_Yes)
        Me.pnlStrGen_AllowLowercaseAlpha.Location = New System.Drawing.Point(152, 112)
        Me.pnlStrGen_AllowLowercaseAlpha.Name = "pnlStrGen_AllowLowercaseAlpha"
        Me.pnlStrGen_AllowLowercaseAlpha.Size = New System.Drawing.Size(104, 21)
        Me.pnlStrGen_AllowLowercaseAlpha.TabIndex = 31
        '
        'radStrGen_AllowLowercaseAlpha_No
        '
        Me.radStrGen_AllowLowercaseAlpha_No.Location = New System.Drawing.Point(56, 0)
        Me.radStrGen_AllowLowercaseAlpha_No.Name = "radStrGen_AllowLowercaseAlpha_No"
        Me.radStrGen_AllowLowercaseAlpha_No.Size = New System.Drawing.Size(48, 21)
        Me.radStrGen_AllowLowercaseAlpha_No.TabIndex = 23
        Me.radStrGen_AllowLowercaseAlpha_No.Text = "No"
        Me.radStrGen_AllowLowercaseAlpha_No.UseVisualStyleBackColor = True
        '
        'radStrGen_AllowLowercaseAlpha_Yes
        '
        Me.radStrGen_AllowLowercaseAlpha_Yes.Checked = True
        Me.radStrGen_AllowLowercaseAlpha_Yes.Location = New System.Drawing.Point(4, 0)
        Me.radStrGen_AllowLowercaseAlpha_Yes.Name = "radStrGen_AllowLowercaseAlpha_Yes"
        Me.radStrGen_AllowLowercaseAlpha_Yes.Size = New System.Drawing.Size(48, 21)
        Me.radStrGen_AllowLowercaseAlpha_Yes.TabIndex = 22
        Me.radStrGen_AllowLowercaseAlpha_Yes.TabStop = True
        Me.radStrGen_AllowLowercaseAlpha_Yes.Text = "Yes"
        Me.radStrGen_AllowLowercaseAlpha_Yes.UseVisualStyleBackColor = True
        '
        'lblStrGen_AllowLowercaseAlpha
        '
        Me.lblStrGen_AllowLowercaseAlpha.Location = New System.Drawing.Point(8, 112)
        Me.lblStrGen_AllowLowercaseAlpha.Name = "lblStrGen_AllowLowercaseAlpha"
        Me.lblStrGen_AllowLowercaseAlpha.Size = New System.Drawing.Size(144, 21)
        Me.lblStrGen_AllowLowercaseAlpha.TabIndex = 30
        Me.lblStrGen_AllowLowercaseAlpha.Text = "Allow Lowercase Alpha:"
        Me.lblStrGen_AllowLowercaseAlpha.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlStrGen_AllowUppercaseAlpha
        '
        Me.pnlStrGen_AllowUppercaseAlpha.Controls.Add(Me.radStrGen_AllowUppercaseAlpha_No)
        Me.pnlStrGen_AllowUppercaseAlpha.Controls.Add(Me.radStrGen_AllowUppercaseAlpha_Yes)
        Me.pnlStrGen_AllowUppercaseAlpha.Location = New System.Drawing.Point(152, 88)
        Me.pnlStrGen_AllowUppercaseAlpha.Name = "pnlStrGen_AllowUppercaseAlpha"
        Me.pnlStrGen_AllowUppercaseAlpha.Size = New System.Drawing.Size(104, 21)
        Me.pnlStrGen_AllowUppercaseAlpha.TabIndex = 29
        '
        'radStrGen_AllowUppercaseAlpha_No
        '
        Me.radStrGen_AllowUppercaseAlpha_No.Location = New System.Drawing.Point(56, 0)
        Me.radStrGen_AllowUppercaseAlpha_No.Name = "radStrGen_AllowUppercaseAlpha_No"
        Me.radStrGen_AllowUppercaseAlpha_No.Size = New System.Drawing.Size(48, 21)
        Me.radStrGen_AllowUppercaseAlpha_No.TabIndex = 21
        Me.radStrGen_AllowUppercaseAlpha_No.Text = "No"
        Me.radStrGen_AllowUppercaseAlpha_No.UseVisualStyleBackColor = True
        '
        'radStrGen_AllowUppercaseAlpha_Yes
        '
        Me.radStrGen_AllowUppercaseAlpha_Yes.Checked = True
        Me.radStrGen_AllowUppercaseAlpha_Yes.Location = New System.Drawing.Point(4, 0)
        Me.radStrGen_AllowUppercaseAlpha_Yes.Name = "radStrGen_AllowUppercaseAlpha_Yes"
        Me.radStrGen_AllowUppercaseAlpha_Yes.Size = New System.Drawing.Size(48, 21)
        Me.radStrGen_AllowUppercaseAlpha_Yes.TabIndex = 20
        Me.radStrGen_AllowUppercaseAlpha_Yes.TabStop = True
        Me.radStrGen_AllowUppercaseAlpha_Yes.Text = "Yes"
        Me.radStrGen_AllowUppercaseAlpha_Yes.UseVisualStyleBackColor = True
        '
        'lblStrGen_AllowUppercaseAlpha
        '
        Me.lblStrGen_AllowUppercaseAlpha.Location = New System.Drawing.Point(8, 88)
        Me.lblStrGen_AllowUppercaseAlpha.Name = "lblStrGen_AllowUppercaseAlpha"
        Me.lblStrGen_AllowUppercaseAlpha.Size = New System.Drawing.Size(144, 21)
        Me.lblStrGen_AllowUppercaseAlpha.TabIndex = 28
        Me.lblStrGen_AllowUppercaseAlpha.Text = "Allow Uppercase Alpha:"
        Me.lblStrGen_AllowUppercaseAlpha.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlStrGen_AllowNumbers
        '
        Me.pnlStrGen_AllowNumbers.Controls.Add(Me.radStrGen_AllowNumbers_No)
        Me.pnlStrGen_AllowNumbers.Controls.Add(Me.radStrGen_AllowNumbers_Yes)
        Me.pnlStrGen_AllowNumbers.Location = New System.Drawing.Point(152, 64)
        Me.pnlStrGen_AllowNumbers.Name = "pnlStrGen_AllowNumbers"
        Me.pnlStrGen_AllowNumbers.Size = New System.Drawing.Size(104, 21)
        Me.pnlStrGen_AllowNumbers.TabIndex = 27
        '
        'radStrGen_AllowNumbers_No
        '
        Me.radStrGen_AllowNumbers_No.Location = New System.Drawing.Point(56, 0)
        Me.radStrGen_AllowNumbers_No.Name = "radStrGen_AllowNumbers_No"
        Me.radStrGen_AllowNumbers_No.Size = New System.Drawing.Size(48, 21)
        Me.radStrGen_AllowNumbers_No.TabIndex = 19
        Me.radStrGen_AllowNumbers_No.Text = "No"
        Me.radStrGen_AllowNumbers_No.UseVisualStyleBackColor = True
        '
        'radStrGen_AllowNumbers_Yes
        '
        Me.radStrGen_AllowNumbers_Yes.Checked = True
        Me.radStrGen_AllowNumbers_Yes.Location = New System.Drawing.Point(4, 0)
        Me.radStrGen_AllowNumbers_Yes.Name = "radStrGen_AllowNumbers_Yes"
        Me.radStrGen_AllowNumbers_Yes.Size = New System.Drawing.Size(48, 21)
        Me.radStrGen_AllowNumbers_Yes.TabIndex = 18
        Me.radStrGen_AllowNumbers_Yes.TabStop = True
        Me.radStrGen_AllowNumbers_Yes.Text = "Yes"
        Me.radStrGen_AllowNumbers_Yes.UseVisualStyleBackColor = True
        '
        'lvStrGen_Results
        '
        Me.lvStrGen_Results.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvStrGen_Results.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chStrGen_String})
        Me.lvStrGen_Results.GridLines = True
        Me.lvStrGen_Results.Location = New System.Drawing.Point(272, 16)
        Me.lvStrGen_Results.Name = "lvStrGen_Results"
        Me.lvStrGen_Results.Size = New System.Drawing.Size(231, 216)
        Me.lvStrGen_Results.TabIndex = 30
        Me.lvStrGen_Results.UseCompatibleStateImageBehavior = False
        Me.lvStrGen_Results.View = System.Windows.Forms.View.Details
        '
        'chStrGen_String
        '
        Me.chStrGen_String.Text = "String"
        Me.chStrGen_String.Width = 160
        '
        'btnStrGen_GetStrings
        '
        Me.btnStrGen_GetStrings.Location = New System.Drawing.Point(168, 232)
        Me.btnStrGen_GetStrings.Name = "btnStrGen_GetStrings"
        Me.btnStrGen_GetStrings.Size = New System.Drawing.Size(88, 24)
        Me.btnStrGen_GetStrings.TabIndex = 29
        Me.btnStrGen_GetStrings.Text = "Get Strings"
        Me.btnStrGen_GetStrings.UseVisualStyleBackColor = True
        '
        'txtStrGen_RandomizationDate
        '
        Me.txtStrGen_RandomizationDate.Location = New System.Drawing.Point(152, 208)
        Me.txtStrGen_RandomizationDate.MaxLength = 100
        Me.txtStrGen_RandomizationDate.Name = "txtStrGen_RandomizationDate"
        Me.txtStrGen_RandomizationDate.Size = New System.Drawing.Size(104, 21)
        Me.txtStrGen_RandomizationDate.TabIndex = 28
        Me.txtStrGen_RandomizationDate.Visible = False
        '
        'txtStrGen_RandomizationIdentifier
        '
        Me.txtStrGen_RandomizationIdentifier.Location = New System.Drawing.Point(152, 184)
        Me.txtStrGen_RandomizationIdentifier.MaxLength = 100
        Me.txtStrGen_RandomizationIdentifier.Name = "txtStrGen_RandomizationIdentifier"
        Me.txtStrGen_RandomizationIdentifier.Size = New System.Drawing.Size(104, 21)
        Me.txtStrGen_RandomizationIdentifier.TabIndex = 27
        Me.txtStrGen_RandomizationIdentifier.Visible = False
        '
        'comboStrGen_RandomizationMethod
        '
        Me.comboStrGen_RandomizationMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboStrGen_RandomizationMethod.FormattingEnabled = True
        Me.comboStrGen_RandomizationMethod.Location = New System.Drawing.Point(152, 160)
        Me.comboStrGen_RandomizationMethod.Name = "comboStrGen_RandomizationMethod"
        Me.comboStrGen_RandomizationMethod.Size = New System.Drawing.Size(104, 21)
        Me.comboStrGen_RandomizationMethod.TabIndex = 26
        '
        'lblStrGen_RandomizationMethod
        '
        Me.lblStrGen_RandomizationMethod.Location = New System.Drawing.Point(8, 160)
        Me.lblStrGen_RandomizationMethod.Name = "lblStrGen_RandomizationMethod"
        Me.lblStrGen_RandomizationMethod.Size = New System.Drawing.Size(144, 21)
        Me.lblStrGen_RandomizationMethod.TabIndex = 19
        Me.lblStrGen_RandomizationMethod.Text = "Randomization Method:"
        Me.lblStrGen_RandomizationMethod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStrGen_AllowNumbers
        '
        Me.lblStrGen_AllowNumbers.Location = New System.Drawing.Point(8, 64)
        Me.lblStrGen_AllowNumbers.Name = "lblStrGen_AllowNumbers"
        Me.lblStrGen_AllowNumbers.Size = New System.Drawing.Size(144, 21)
        Me.lblStrGen_AllowNumbers.TabIndex = 17
        Me.lblStrGen_AllowNumbers.Text = "Allow Numbers:"
        Me.lblStrGen_AllowNumbers.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtStrGen_StringLength
        '
        Me.txtStrGen_StringLength.Location = New System.Drawing.Point(152, 40)
        Me.txtStrGen_StringLength.MaxLength = 2
        Me.txtStrGen_StringLength.Name = "txtStrGen_StringLength"
        Me.txtStrGen_StringLength.Size = New System.Drawing.Size(104, 21)
        Me.txtStrGen_StringLength.TabIndex = 17
        Me.txtStrGen_StringLength.Text = "1"
        '
        'lblStrGen_StringLength
        '
        Me.lblStrGen_StringLength.Location = New System.Drawing.Point(8, 40)
        Me.lblStrGen_StringLength.Name = "lblStrGen_StringLength"
        Me.lblStrGen_StringLength.Size = New System.Drawing.Size(144, 21)
        Me.lblStrGen_StringLength.TabIndex = 15
        Me.lblStrGen_StringLength.Text = "String Length:"
        Me.lblStrGen_StringLength.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtStrGen_Quantity
        '
        Me.txtStrGen_Quantity.Location = New System.Drawing.Point(152, 16)
        Me.txtStrGen_Quantity.MaxLength = 5
        Me.txtStrGen_Quantity.Name = "txtStrGen_Quantity"
        Me.txtStrGen_Quantity.Size = New System.Drawing.Size(104, 21)
        Me.txtStrGen_Quantity.TabIndex = 16
        Me.txtStrGen_Quantity.Text = "1"
        '
        'lblStrGen_Quantity
        '
        Me.lblStrGen_Quantity.Location = New System.Drawing.Point(8, 16)
        Me.lblStrGen_Quantity.Name = "lblStrGen_Quantity"
        Me.lblStrGen_Quantity.Size = New System.Drawing.Size(144, 21)
        Me.lblStrGen_Quantity.TabIndex = 13
        Me.lblStrGen_Quantity.Text = "Quantity of Strings:"
        Me.lblStrGen_Quantity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tpQuotaChecker
        '
        Me.tpQuotaChecker.Controls.Add(Me.lblQuoChk_IPAddress_Instructions)
        Me.tpQuotaChecker.Controls.Add(Me.txtQuoChk_IPAddress)
        Me.tpQuotaChecker.Controls.Add(Me.lblQuoChk_IPAddress)
        Me.tpQuotaChecker.Controls.Add(Me.lblQuoChk_LastUpdated)
        Me.tpQuotaChecker.Controls.Add(Me.lvQuoChk_Results)
        Me.tpQuotaChecker.Controls.Add(Me.btnQuoChk_GetRemainingBits)
        Me.tpQuotaChecker.Location = New System.Drawing.Point(4, 22)
        Me.tpQuotaChecker.Name = "tpQuotaChecker"
        Me.tpQuotaChecker.Size = New System.Drawing.Size(519, 270)
        Me.tpQuotaChecker.TabIndex = 3
        Me.tpQuotaChecker.Text = "Quota Checker"
        Me.tpQuotaChecker.UseVisualStyleBackColor = True
        '
        'lblQuoChk_LastUpdated
        '
        Me.lblQuoChk_LastUpdated.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblQuoChk_LastUpdated.Location = New System.Drawing.Point(272, 232)
        Me.lblQuoChk_LastUpdated.Name = "lblQuoChk_LastUpdated"
        Me.lblQuoChk_LastUpdated.Size = New System.Drawing.Size(216, 24)
        Me.lblQuoChk_LastUpdated.TabIndex = 34
        Me.lblQuoChk_LastUpdated.Text = "Last Updated: N/A"
        Me.lblQuoChk_LastUpdated.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvQuoChk_Results
        '
        Me.lvQuoChk_Results.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvQuoChk_Results.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chQuoChk_Bits})
        Me.lvQuoChk_Results.GridLines = True
        Me.lvQuoChk_Results.Location = New System.Drawing.Point(272, 16)
        Me.lvQuoChk_Results.Name = "lvQuoChk_Results"
        Me.lvQuoChk_Results.Size = New System.Drawing.Size(216, 216)
        Me.lvQuoChk_Results.TabIndex = 33
        Me.lvQuoChk_Results.UseCompatibleStateImageBehavior = False
        Me.lvQuoChk_Results.View = System.Windows.Forms.View.Details
        '
        'chQuoChk_Bits
        '
        Me.chQuoChk_Bits.Text = "Bits"
        Me.chQuoChk_Bits.Width = 160
        '
        'btnQuoChk_GetRemainingBits
        '
        Me.btnQuoChk_GetRemainingBits.Location = New System.Drawing.Point(136, 232)
        Me.btnQuoChk_GetRemainingBits.Name = "btnQuoChk_GetRemainingBits"
        Me.btnQuoChk_GetRemainingBits.Size = New System.Drawing.Size(120, 24)
        Me.btnQuoChk_GetRemainingBits.TabIndex = 32
        Me.btnQuoChk_GetRemainingBits.Text = "Get Remaining Bits"
        Me.btnQuoChk_GetRemainingBits.UseVisualStyleBackColor = True
        '
        'txtQuoChk_IPAddress
        '
        Me.txtQuoChk_IPAddress.Location = New System.Drawing.Point(152, 16)
        Me.txtQuoChk_IPAddress.MaxLength = 15
        Me.txtQuoChk_IPAddress.Name = "txtQuoChk_IPAddress"
        Me.txtQuoChk_IPAddress.Size = New System.Drawing.Size(104, 21)
        Me.txtQuoChk_IPAddress.TabIndex = 31
        '
        'lblQuoChk_IPAddress
        '
        Me.lblQuoChk_IPAddress.Location = New System.Drawing.Point(8, 16)
        Me.lblQuoChk_IPAddress.Name = "lblQuoChk_IPAddress"
        Me.lblQuoChk_IPAddress.Size = New System.Drawing.Size(144, 21)
        Me.lblQuoChk_IPAddress.TabIndex = 34
        Me.lblQuoChk_IPAddress.Text = "IP Address to Check:"
        Me.lblQuoChk_IPAddress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblQuoChk_IPAddress_Instructions
        '
        Me.lblQuoChk_IPAddress_Instructions.Location = New System.Drawing.Point(152, 40)
        Me.lblQuoChk_IPAddress_Instructions.Name = "lblQuoChk_IPAddress_Instructions"
        Me.lblQuoChk_IPAddress_Instructions.Size = New System.Drawing.Size(104, 80)
        Me.lblQuoChk_IPAddress_Instructions.TabIndex = 36
        Me.lblQuoChk_IPAddress_Instructions.Text = "Leave blank to use this PC's address."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(543, 312)
        Me.Controls.Add(Me.tabMain)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "JALRILIX Random.Org Consumer Test App"
        Me.tabMain.ResumeLayout(False)
        Me.tpIntegerGenerator.ResumeLayout(False)
        Me.tpIntegerGenerator.PerformLayout()
        Me.tpSequenceGenerator.ResumeLayout(False)
        Me.tpSequenceGenerator.PerformLayout()
        Me.tpStringGenerator.ResumeLayout(False)
        Me.tpStringGenerator.PerformLayout()
        Me.pnlStrGen_EnsureUnique.ResumeLayout(False)
        Me.pnlStrGen_AllowLowercaseAlpha.ResumeLayout(False)
        Me.pnlStrGen_AllowUppercaseAlpha.ResumeLayout(False)
        Me.pnlStrGen_AllowNumbers.ResumeLayout(False)
        Me.tpQuotaChecker.ResumeLayout(False)
        Me.tpQuotaChecker.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tpIntegerGenerator As System.Windows.Forms.TabPage
    Friend WithEvents tpSequenceGenerator As System.Windows.Forms.TabPage
    Friend WithEvents tpStringGenerator As System.Windows.Forms.TabPage
    Friend WithEvents tpQuotaChecker As System.Windows.Forms.TabPage
    Friend WithEvents txtIntGen_Quantity As System.Windows.Forms.TextBox
    Friend WithEvents lblIntGen_Quantity As System.Windows.Forms.Label
    Friend WithEvents txtIntGen_MinValue As System.Windows.Forms.TextBox
    Friend WithEvents lblIntGen_MinValue As System.Windows.Forms.Label
    Friend WithEvents txtIntGen_MaxValue As System.Windows.Forms.TextBox
    Friend WithEvents lblIntGen_MaxValue As System.Windows.Forms.Label
    Friend WithEvents lblIntGen_RandomizationMethod As System.Windows.Forms.Label
    Friend WithEvents comboIntGen_RandomizationMethod As System.Windows.Forms.ComboBox
    Friend WithEvents txtIntGen_RandomizationIdentifier As System.Windows.Forms.TextBox
    Friend WithEvents txtIntGen_RandomizationDate As System.Windows.Forms.TextBox
    Friend WithEvents btnIntGen_GetIntegers As System.Windows.Forms.Button
    Friend WithEvents lvIntGen_Results As System.Windows.Forms.ListView
    Friend WithEvents chIntGen_Integer As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvSeqGen_Results As System.Windows.Forms.ListView
    Friend WithEvents chSeqGen_Integer As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnSeqGen_GetSequence As System.Windows.Forms.Button
    Friend WithEvents txtSeqGen_RandomizationDate As System.Windows.Forms.TextBox
    Friend WithEvents txtSeqGen_RandomizationIdentifier As System.Windows.Forms.TextBox
    Friend WithEvents comboSeqGen_RandomizationMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblSeqGen_RandomizationMethod As System.Windows.Forms.Label
    Friend WithEvents txtSeqGen_MaxValue As System.Windows.Forms.TextBox
    Friend WithEvents lblSeqGen_MaxValue As System.Windows.Forms.Label
    Friend WithEvents txtSeqGen_MinValue As System.Windows.Forms.TextBox
    Friend WithEvents lblSeqGen_MinValue As System.Windows.Forms.Label
    Friend WithEvents lvStrGen_Results As System.Windows.Forms.ListView
    Friend WithEvents chStrGen_String As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnStrGen_GetStrings As System.Windows.Forms.Button
    Friend WithEvents txtStrGen_RandomizationDate As System.Windows.Forms.TextBox
    Friend WithEvents txtStrGen_RandomizationIdentifier As System.Windows.Forms.TextBox
    Friend WithEvents comboStrGen_RandomizationMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblStrGen_RandomizationMethod As System.Windows.Forms.Label
    Friend WithEvents lblStrGen_AllowNumbers As System.Windows.Forms.Label
    Friend WithEvents txtStrGen_StringLength As System.Windows.Forms.TextBox
    Friend WithEvents lblStrGen_StringLength As System.Windows.Forms.Label
    Friend WithEvents txtStrGen_Quantity As System.Windows.Forms.TextBox
    Friend WithEvents lblStrGen_Quantity As System.Windows.Forms.Label
    Friend WithEvents pnlStrGen_AllowNumbers As System.Windows.Forms.Panel
    Friend WithEvents radStrGen_AllowNumbers_No As System.Windows.Forms.RadioButton
    Friend WithEvents radStrGen_AllowNumbers_Yes As System.Windows.Forms.RadioButton
    Friend WithEvents pnlStrGen_AllowLowercaseAlpha As System.Windows.Forms.Panel
    Friend WithEvents radStrGen_AllowLowercaseAlpha_No As System.Windows.Forms.RadioButton
    Friend WithEvents radStrGen_AllowLowercaseAlpha_Yes As System.Windows.Forms.RadioButton
    Friend WithEvents lblStrGen_AllowLowercaseAlpha As System.Windows.Forms.Label
    Friend WithEvents pnlStrGen_AllowUppercaseAlpha As System.Windows.Forms.Panel
    Friend WithEvents radStrGen_AllowUppercaseAlpha_No As System.Windows.Forms.RadioButton
    Friend WithEvents radStrGen_AllowUppercaseAlpha_Yes As System.Windows.Forms.RadioButton
    Friend WithEvents lblStrGen_AllowUppercaseAlpha As System.Windows.Forms.Label
    Friend WithEvents pnlStrGen_EnsureUnique As System.Windows.Forms.Panel
    Friend WithEvents radStrGen_EnsureUnique_No As System.Windows.Forms.RadioButton
    Friend WithEvents radStrGen_EnsureUnique_Yes As System.Windows.Forms.RadioButton
    Friend WithEvents lblStrGen_EnsureUnique As System.Windows.Forms.Label
    Friend WithEvents lvQuoChk_Results As System.Windows.Forms.ListView
    Friend WithEvents chQuoChk_Bits As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnQuoChk_GetRemainingBits As System.Windows.Forms.Button
    Friend WithEvents lblIntGen_LastUpdated As System.Windows.Forms.Label
    Friend WithEvents lblSeqGen_LastUpdated As System.Windows.Forms.Label
    Friend WithEvents lblStrGen_LastUpdated As System.Windows.Forms.Label
    Friend WithEvents lblQuoChk_LastUpdated As System.Windows.Forms.Label
    Friend WithEvents txtQuoChk_IPAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblQuoChk_IPAddress As System.Windows.Forms.Label
    Friend WithEvents lblQuoChk_IPAddress_Instructions As System.Windows.Forms.Label

End Class

''' <summary>
''' Drives a tabbed test form for the EJRandomOrgConsumer library. The integer, sequence and string
''' tabs each have a randomization-method combo box paired with an identifier box and a date box,
''' and a quota tab shows the remaining bits. On load, one GUID-derived identifier and yesterday's
''' date are written into all three tabs, and each combo is filled from the RandomizationMethods
''' enum names; each combo's selection-change handler then shows at most one of its two boxes. Each
''' Get button first creates a QuotaChecker and stops if the count is zero or below. Otherwise it
''' builds a generator from the tab's inputs, fills that tab's list view and stamps its label, and a
''' Finally block disposes every object it created, while exceptions are reported in a message box.
''' </summary>
Public Class Form1

#Region "Private Events"

    ''' <summary>
    ''' Occurs when the form loads.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Must run before the user can pick anything: it fills the combo boxes, and the
        ' SelectedIndex assignment inside raises the SelectedIndexChanged handlers that decide
        ' which input box is visible.
        InitializeRandomizationMethods()

    End Sub

    ''' <summary>
    ''' Occurs when the form is closing.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Initializes the Randomization Method ComboBoxes on the various tabs, as well as the associated Text Boxes 
    ''' </summary>
    Private Sub InitializeRandomizationMethods()
        ' Computed once so all three tabs start with the same identifier; 15 keeps the first 15 of
        ' the 32 hex characters left after the GUID's dashes are removed.
        Dim DefaultRandomizationIdentifier As String = GetGuidPiece(15)
        ' One day before the current local time; only the date part survives, because the overload
        ' formats it as yyyy-MM-dd.
        Dim DefaultRandomizationDate As Date = DateAdd(DateInterval.Day, -1, Now())

        InitializeRandomizationMethods(comboIntGen_RandomizationMethod, txtIntGen_RandomizationIdentifier, txtIntGen_RandomizationDate, DefaultRandomizationIdentifier, DefaultRandomizationDate)
        InitializeRandomizationMethods(comboSeqGen_RandomizationMethod, txtSeqGen_RandomizationIdentifier, txtSeqGen_RandomizationDate, DefaultRandomizationIdentifier, DefaultRandomizationDate)
        InitializeRandomizationMethods(comboStrGen_RandomizationMethod, txtStrGen_RandomizationIdentifier, txtStrGen_RandomizationDate, DefaultRandomizationIdentifier, DefaultRandomizationDate)

    End Sub

    ''' <summary>
    ''' Initializes the Randomization Method ComboBoxes on the various tabs, as well as the associated Text Boxes with the received defaults
    ''' </summary>
    Private Sub InitializeRandomizationMethods(ByRef comboRandomizationMethod As ComboBox, ByRef txtRandomizationIdentifier As TextBox, ByRef txtRandomizationDate As TextBox, ByVal DefaultRandomizationIdentifier As String, ByVal DefaultRandomizationDate As Date)
        txtRandomizationIdentifier.Text = DefaultRandomizationIdentifier
        ' Both boxes start hidden; the handler raised by the SelectedIndex assignment below
        ' reveals one of them if the first method needs it.
        txtRandomizationIdentifier.Visible = False
        txtRandomizationDate.Text = DefaultRandomizationDate.ToString("yyyy-MM-dd")
        ' Moving the date box to the identifier box's Top puts both in the same slot, which works
        ' because the change handler shows at most one of them at a time.
        txtRandomizationDate.Top = txtRandomizationIdentifier.Top
        txtRandomizationDate.Visible = False

        ' Clearing first keeps a repeated call from adding the names twice; the items are the enum
        ' names in the order Enum.GetNames returns them, and the handlers and Get methods parse
        ' them back with Enum.Parse.
        comboRandomizationMethod.Items.Clear()
        For Each name As String In System.Enum.GetNames(GetType(EJRandomOrgConsumer.StructuresAndEnums.RandomizationMethods))
            comboRandomizationMethod.Items.Add(name)
        Next
        ' Index 0 requires the enum to have at least one member; the change from the cleared state
        ' raises SelectedIndexChanged, so visibility is set by the handler rather than here.
        comboRandomizationMethod.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Occurs when the index of the selected item changes in the Randomization Method ComboBox.
    ''' </summary>
    Private Sub comboIntGen_RandomizationMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboIntGen_RandomizationMethod.SelectedIndexChanged
        ' The three tab handlers differ only in which combo and text boxes they pass, so the
        ' visibility rules live in HandleRandomizationMethodChange alone.
        HandleRandomizationMethodChange(comboIntGen_RandomizationMethod, txtIntGen_RandomizationIdentifier, txtIntGen_RandomizationDate)
    End Sub

    ''' <summary>
    ''' Occurs when the index of the selected item changes in the Randomization Method ComboBox.
    ''' </summary>
    Private Sub comboSeqGen_RandomizationMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboSeqGen_RandomizationMethod.SelectedIndexChanged
        HandleRandomizationMethodChange(comboSeqGen_RandomizationMethod, txtSeqGen_RandomizationIdentifier, txtSeqGen_RandomizationDate)
    End Sub

    ''' <summary>
    ''' Occurs when the index of the selected item changes in the Randomization Method ComboBox.
    ''' </summary>
    Private Sub comboStrGen_RandomizationMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboStrGen_RandomizationMethod.SelectedIndexChanged
        HandleRandomizationMethodChange(comboStrGen_RandomizationMethod, txtStrGen_RandomizationIdentifier, txtStrGen_RandomizationDate)
    End Sub


    ''' <summary>
    ''' Handles a change in the selected randomization method
    ''' </summary>
    Private Sub HandleRandomizationMethodChange(ByRef comboRandomizationMethod As ComboBox, ByRef txtRandomizationIdentifier As TextBox, ByRef txtRandomizationDate As TextBox)
        Try
            ' Hiding both first means any method other than IdentifierBased or DateBased leaves
            ' neither box shown.
            txtRandomizationIdentifier.Visible = False
            txtRandomizationDate.Visible = False

            ' Empty combo text skips parsing; text that is not an enum name (matched
            ' case-insensitively) makes Enum.Parse throw, and the Catch leaves both boxes hidden.
            If comboRandomizationMethod.Text <> "" Then
                Select Case CType(System.Enum.Parse(GetType(EJRandomOrgConsumer.StructuresAndEnums.RandomizationMethods), comboRandomizationMethod.Text, True), EJRandomOrgConsumer.StructuresAndEnums.RandomizationMethods)
                    Case EJRandomOrgConsumer.StructuresAndEnums.RandomizationMethods.IdentifierBased
                        txtRandomizationIdentifier.Visible = True
                    Case EJRandomOrgConsumer.StructuresAndEnums.RandomizationMethods.DateBased
                        txtRandomizationDate.Visible = True
                End Select
            End If

        Catch ex As Exception
            'Intentional Do Nothing.  Just hide the RandomizationIdentifier and RandomizationDate controls at this point. 
        End Try

    End Sub

    ''' <summary>
    ''' Returns a 32 character alphanumeric string. 
    ''' </summary>
    Private Function GetGuidPiece() As String
        ' 32 is the full length of a dash-free GUID, so this overload returns it uncut.
        Return GetGuidPiece(32)
    End Function

    ''' <summary>
    ''' Returns an alphanumeric string.
    ''' </summary>
    Private Function GetGuidPiece(ByVal Length As Byte) As String
        Dim returnGuidPiece As String = ""
        Dim g As Guid
        Try
            g = Guid.NewGuid()
            ' Guid.ToString gives 36 characters in 8-4-4-4-12 form; upper-casing and removing the
            ' four dashes leaves 32 hex characters.
            returnGuidPiece = g.ToString().ToUpper()
            returnGuidPiece = returnGuidPiece.Replace("-", "")
            ' Only longer strings are trimmed, so a Length of 32 or more returns all 32
            ' characters, and a Length of 0 gives Substring(0, 0), an empty string.
            If returnGuidPiece.Length > Length Then
                returnGuidPiece = returnGuidPiece.Substring(0, Length)
            End If

        Catch ex As Exception
            'Intentional Do Nothing.  Just return an empty string.
        Finally
            g = Nothing
        End Try

        Return returnGuidPiece
    End Function

    ''' <summary>
    ''' Occurs when the Get Integers Button is Clicked
    ''' </summary>
    Private Sub btnIntGen_GetIntegers_Click(sender As Object, e As EventArgs) Handles btnIntGen_GetIntegers.Click
        ' Each button handler only delegates, so the request methods can also be called without a
        ' click.
        GetIntegers()
    End Sub

    ''' <summary>
    ''' Occurs when the Get Sequence Button is Clicked
    ''' </summary>
    Private Sub btnSeqGen_GetSequence_Click(sender As Object, e As EventArgs) Handles btnSeqGen_GetSequence.Click
        GetSequence()
    End Sub

    ''' <summary>
    ''' Occurs when the Get Strings Button is Clicked
    ''' </summary>
    Private Sub btnStrGen_GetStrings_Click(sender As Object, e As EventArgs) Handles btnStrGen_GetStrings.Click
        GetStrings()
    End Sub

    ''' <summary>
    ''' Occurs when the Get Remaining Bits Button is Clicked
    ''' </summary>
    Private Sub btnQuoChk_GetRemainingBits_Click(sender As Object, e As EventArgs) Handles btnQuoChk_GetRemainingBits.Click
        GetRemainingBits()
    End Sub

    ''' <summary>
    ''' Retrieves integers from random.org and displays them in the app.
    ''' </summary>
    Private Sub GetIntegers()
        Dim thisIntegerGenerator As EJRandomOrgConsumer.IntegerGenerator = Nothing
        Dim thisQuotaChecker As EJRandomOrgConsumer.QuotaChecker = Nothing
        Dim intResults() As Integer

        Try
            ' The quota is checked before any generator is built; the early Return still runs the
            ' Finally block, which disposes this checker.
            thisQuotaChecker = New EJRandomOrgConsumer.QuotaChecker
            If thisQuotaChecker.GetRemainingBits <= 0 Then
                MsgBox("The quota has been exceeded.  Please wait for the quota to be replenished, or buy more bits at http://random.org/quota/ .")
                Return
            End If

            thisIntegerGenerator = New EJRandomOrgConsumer.IntegerGenerator
            With thisIntegerGenerator
                ' CInt throws on empty or non-numeric text such as "" or "12x"; the Catch shows
                ' the message and the previous results stay in the list.
                .Quantity = CInt(txtIntGen_Quantity.Text)
                ' Min and max come straight from the two text boxes in that order.
                .Range = New EJRandomOrgConsumer.StructuresAndEnums.ValueRange(CInt(txtIntGen_MinValue.Text), CInt(txtIntGen_MaxValue.Text))
                .RandomizationMethod = System.Enum.Parse(GetType(EJRandomOrgConsumer.StructuresAndEnums.RandomizationMethods), comboIntGen_RandomizationMethod.Text, True)

                ' Only the input for the chosen method is copied to the generator; the other box's
                ' text is ignored, even if the user edited it.
                Select Case .RandomizationMethod
                    Case EJRandomOrgConsumer.StructuresAndEnums.RandomizationMethods.IdentifierBased
                        .RandomizationIdentifier = txtIntGen_RandomizationIdentifier.Text
                    Case EJRandomOrgConsumer.StructuresAndEnums.RandomizationMethods.DateBased
                        ' The box holds yyyy-MM-dd text from initialization; if the user types
                        ' something CDate cannot read, the resulting exception is shown through
                        ' the Catch.
                        .RandomizationDate = CDate(txtIntGen_RandomizationDate.Text)
                End Select
            End With

            intResults = thisIntegerGenerator.GetIntegers
            ' Nothing and an empty array are both treated as no results, leaving the previous list
            ' and timestamp unchanged.
            If intResults Is Nothing OrElse intResults.Length <= 0 Then
                MsgBox("No results")
            Else

                ' The list is cleared only once a non-empty result exists, so a failed or empty
                ' request keeps the last good output on screen.
                lvIntGen_Results.Items.Clear()
                For Each element As Integer In intResults
                    lvIntGen_Results.Items.Add(element.ToString)
                Next

                ' The h:mm:ss.f tt part gives 12-hour time with tenths of a second and an AM/PM
                ' marker, for example 2:05:09.3 PM after the date.
                lblIntGen_LastUpdated.Text = "Last Updated: " & Now().ToString("yyyy-MM-dd h:mm:ss.f tt")

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' TypeOf ... Is is False for Nothing, so Dispose runs only on objects that were
            ' created, for example when the quota check returned before the generator existed.
            If TypeOf (thisQuotaChecker) Is EJRandomOrgConsumer.QuotaChecker Then
                thisQuotaChecker.Dispose()
            End If
            thisQuotaChecker = Nothing

            If TypeOf (thisIntegerGenerator) Is EJRandomOrgConsumer.IntegerGenerator Then
                thisIntegerGenerator.Dispose()
            End If
            thisIntegerGenerator = Nothing
            intResults = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Retrieves a sequence from random.org and displays them in the app.
    ''' </summary>
    Private Sub GetSequence()
        Dim thisSequenceGenerator As EJRandomOrgConsumer.SequenceGenerator = Nothing
        Dim thisQuotaChecker As EJRandomOrgConsumer.QuotaChecker = Nothing
        Dim intResults() As Integer

        Try
            thisQuotaChecker = New EJRandomOrgConsumer.QuotaChecker
            If thisQuotaChecker.GetRemainingBits <= 0 Then
                MsgBox("The quota has been exceeded.  Please wait for the quota to be replenished, or buy more bits at http://random.org/quota/ .")
                Return
            End If

            thisSequenceGenerator = New EJRandomOrgConsumer.SequenceGenerator
            With thisSequenceGenerator
                ' Unlike the integer tab, only the range and method are taken from the form; no
                ' quantity is set on this generator.
                .Range = New EJRandomOrgConsumer.StructuresAndEnums.ValueRange(CInt(txtSeqGen_MinValue.Text), CInt(txtSeqGen_MaxValue.Text))
                .RandomizationMethod = System.Enum.Parse(GetType(EJRandomOrgConsumer.StructuresAndEnums.RandomizationMethods), comboSeqGen_RandomizationMethod.Text, True)

                Select Case .RandomizationMethod
                    Case EJRandomOrgConsumer.StructuresAndEnums.RandomizationMethods.IdentifierBased
                        .RandomizationIdentifier = txtSeqGen_RandomizationIdentifier.Text
                    Case EJRandomOrgConsumer.StructuresAndEnums.RandomizationMethods.DateBased
                        .RandomizationDate = CDate(txtSeqGen_RandomizationDate.Text)
                End Select
            End With

            ' Results are handled as in GetIntegers: Nothing or empty shows a message, otherwise
            ' the list is replaced and the label stamped.
            intResults = thisSequenceGenerator.GetSequence()
            If intResults Is Nothing OrElse intResults.Length <= 0 Then
                MsgBox("No results")
            Else

                lvSeqGen_Results.Items.Clear()
                For Each element As Integer In intResults
                    lvSeqGen_Results.Items.Add(element.ToString)
                Next

                lblSeqGen_LastUpdated.Text = "Last Updated: " & Now().ToString("yyyy-MM-dd h:mm:ss.f tt")

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If TypeOf (thisQuotaChecker) Is EJRandomOrgConsumer.QuotaChecker Then
                thisQuotaChecker.Dispose()
            End If
            thisQuotaChecker = Nothing

            ' Same guard as the quota checker, covering an early Return or a constructor failure
            ' before this generator was assigned.
            If TypeOf (thisSequenceGenerator) Is EJRandomOrgConsumer.SequenceGenerator Then
                thisSequenceGenerator.Dispose()
            End If
            thisSequenceGenerator = Nothing
            intResults = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Retrieves strings from random.org and displays them in the app.
    ''' </summary>
    Private Sub GetStrings()
        Dim thisStringGenerator As EJRandomOrgConsumer.StringGenerator = Nothing
        Dim thisQuotaChecker As EJRandomOrgConsumer.QuotaChecker = Nothing
        Dim strResults() As String

        Try
            thisQuotaChecker = New EJRandomOrgConsumer.QuotaChecker
            If thisQuotaChecker.GetRemainingBits <= 0 Then
                MsgBox("The quota has been exceeded.  Please wait for the quota to be replenished, or buy more bits at http://random.org/quota/ .")
                Return
            End If

            thisStringGenerator = New EJRandomOrgConsumer.StringGenerator
            With thisStringGenerator
                .Quantity = CInt(txtStrGen_Quantity.Text)
                .StringLength = CInt(txtStrGen_StringLength.Text)
                ' Each flag is True only when its Yes radio button is checked, so any other state
                ' of the pair, including neither checked, maps to False.
                .AllowNumbers = radStrGen_AllowNumbers_Yes.Checked
                .AllowUppercaseAlpha = radStrGen_AllowUppercaseAlpha_Yes.Checked
                .AllowLowercaseAlpha = radStrGen_AllowLowercaseAlpha_Yes.Checked
                .EnsureUnique = radStrGen_EnsureUnique_Yes.Checked
                ' Enum.Parse reads the same combo text the change handler used, so the input box
                ' the user saw matches the method the request uses.
                .RandomizationMethod = System.Enum.Parse(GetType(EJRandomOrgConsumer.StructuresAndEnums.RandomizationMethods), comboStrGen_RandomizationMethod.Text, True)

                Select Case .RandomizationMethod
                    Case EJRandomOrgConsumer.StructuresAndEnums.RandomizationMethods.IdentifierBased
                        .RandomizationIdentifier = txtStrGen_RandomizationIdentifier.Text
                    Case EJRandomOrgConsumer.StructuresAndEnums.RandomizationMethods.DateBased
                        .RandomizationDate = CDate(txtStrGen_RandomizationDate.Text)
                End Select
            End With

            strResults = thisStringGenerator.GetStrings()
            If strResults Is Nothing OrElse strResults.Length <= 0 Then
                MsgBox("No results")
            Else

                lvStrGen_Results.Items.Clear()
                For Each element As String In strResults
                    ' String results are added as they are, with no conversion, unlike the integer
                    ' tabs that call ToString.
                    lvStrGen_Results.Items.Add(element)
                Next

                lblStrGen_LastUpdated.Text = "Last Updated: " & Now().ToString("yyyy-MM-dd h:mm:ss.f tt")

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If TypeOf (thisQuotaChecker) Is EJRandomOrgConsumer.QuotaChecker Then
                thisQuotaChecker.Dispose()
            End If
            thisQuotaChecker = Nothing

            If TypeOf (thisStringGenerator) Is EJRandomOrgConsumer.StringGenerator Then
                thisStringGenerator.Dispose()
            End If
            thisStringGenerator = Nothing
            strResults = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Gets and displays the remaining bits in the QuotaChecker
    ''' </summary>
    Private Sub GetRemainingBits()
        Dim thisQuotaChecker As EJRandomOrgConsumer.QuotaChecker = Nothing
        Dim intRemainingBits As Integer = 0

        Try
            ' This path makes no prior quota check; it passes the trimmed IP text, so surrounding
            ' spaces are dropped and an empty box passes an empty string.
            thisQuotaChecker = New EJRandomOrgConsumer.QuotaChecker
            With thisQuotaChecker
                .IPAddress = txtQuoChk_IPAddress.Text.Trim
            End With

            intRemainingBits = thisQuotaChecker.GetRemainingBits
            lvQuoChk_Results.Items.Clear()
            ' After the clear, the list holds exactly one entry, the count returned by the
            ' checker, even when it is zero or negative.
            lvQuoChk_Results.Items.Add(intRemainingBits.ToString)

            lblQuoChk_LastUpdated.Text = "Last Updated: " & Now().ToString("yyyy-MM-dd h:mm:ss.f tt")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The same Nothing-safe dispose pattern as the generator methods, so a constructor
            ' failure does not cause a second exception here.
            If TypeOf (thisQuotaChecker) Is EJRandomOrgConsumer.QuotaChecker Then
                thisQuotaChecker.Dispose()
            End If
            thisQuotaChecker = Nothing
        End Try
    End Sub

#End Region
End Class

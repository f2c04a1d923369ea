'   The program's jobs, run on its window the way a user runs them.
Public Class FormTests

    ''' <summary>
    ''' xUnit builds a new instance of the test class for each test, so each test gets its own fresh
    ''' window.
    ''' </summary>
    Private ReadOnly Window As New Form1()

    Public Sub New()
        StandIn.Start()
        Window.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads only each item's Text, the first column, in list order.
    ''' </summary>
    Private Function Results(ByVal List As ListView) As String()
        Return (From Item As ListViewItem In List.Items Select Item.Text).ToArray()
    End Function

    <Fact>
    Public Sub StartListsTheMethodsAndShowsTheBoxOfEach()
        ' Each row holds a tab page, its method combo, its identifier box and its date box. The
        ' assignments from Object on the next line rely on implicit narrowing.
        For Each Tab As Object() In {
            New Object() {Window.tpIntegerGenerator, Window.comboIntGen_RandomizationMethod, Window.txtIntGen_RandomizationIdentifier, Window.txtIntGen_RandomizationDate},
            New Object() {Window.tpSequenceGenerator, Window.comboSeqGen_RandomizationMethod, Window.txtSeqGen_RandomizationIdentifier, Window.txtSeqGen_RandomizationDate},
            New Object() {Window.tpStringGenerator, Window.comboStrGen_RandomizationMethod, Window.txtStrGen_RandomizationIdentifier, Window.txtStrGen_RandomizationDate}}
            Dim Combo As ComboBox = Tab(1), Identifier As TextBox = Tab(2), DateBox As TextBox = Tab(3)
            ' The tab must be selected first because in WinForms a control's Visible reads False
            ' while its parent is hidden, which would break the checks below.
            Window.tabMain.SelectedTab = Tab(0)
            Application.DoEvents()

            Assert.Equal({"Random", "IdentifierBased", "DateBased"}, Combo.Items.Cast(Of String)())
            Assert.Equal("Random", Combo.Text)
            Assert.Equal(15, Identifier.Text.Length)
            Assert.Equal(Today.AddDays(-1).ToString("yyyy-MM-dd"), DateBox.Text)
            ' Each choice holds a method, then the expected Visible of the identifier box and of
            ' the date box. Random comes last, so the combo ends on the value it started with.
            For Each Choice As String() In {({"IdentifierBased", "True", "False"}), ({"DateBased", "False", "True"}), ({"Random", "False", "False"})}
                Combo.SelectedItem = Choice(0)
                Assert.Equal({Choice(1), Choice(2)}, {Identifier.Visible.ToString(), DateBox.Visible.ToString()})
            Next
        Next
    End Sub

    <Fact>
    Public Sub GetIntegersListsTheQuantityInTheRange()
        Window.tabMain.SelectedTab = Window.tpIntegerGenerator
        Window.txtIntGen_Quantity.Text = "5"
        Window.txtIntGen_MinValue.Text = "1"
        Window.txtIntGen_MaxValue.Text = "6"
        ' PerformClick runs the click handler synchronously, so the list is already filled when
        ' the asserts run.
        Window.btnIntGen_GetIntegers.PerformClick()

        Assert.Equal(5, Results(Window.lvIntGen_Results).Length)
        Assert.All(Results(Window.lvIntGen_Results), Sub(Value) Assert.InRange(CInt(Value), 1, 6))
        Assert.StartsWith("Last Updated: " & Today.ToString("yyyy-MM-dd"), Window.lblIntGen_LastUpdated.Text)
    End Sub

    <Fact>
    Public Sub GetSequenceListsEachIntegerOfTheRangeOnce()
        Window.tabMain.SelectedTab = Window.tpSequenceGenerator
        Window.txtSeqGen_MinValue.Text = "1"
        Window.txtSeqGen_MaxValue.Text = "10"
        Window.btnSeqGen_GetSequence.PerformClick()

        ' Sorting the parsed values lets a plain comparison with 1 to 10 prove that each integer
        ' appears exactly once, in whatever order it came.
        Assert.Equal(Enumerable.Range(1, 10), Results(Window.lvSeqGen_Results).Select(Function(Value) CInt(Value)).OrderBy(Function(Value) Value))
    End Sub

    <Fact>
    Public Sub GetStringsListsStringsOfTheLengthAndCharacters()
        Window.tabMain.SelectedTab = Window.tpStringGenerator
        Window.txtStrGen_Quantity.Text = "4"
        Window.txtStrGen_StringLength.Text = "6"
        ' With numbers and lowercase turned off, only uppercase letters remain, hence the pattern
        ' ^[A-Z]{6}$.
        Window.radStrGen_AllowNumbers_No.Checked = True
        Window.radStrGen_AllowLowercaseAlpha_No.Checked = True
        Window.btnStrGen_GetStrings.PerformClick()

        Assert.Equal(4, Results(Window.lvStrGen_Results).Length)
        Assert.All(Results(Window.lvStrGen_Results), Sub(Value) Assert.Matches("^[A-Z]{6}$", Value))
    End Sub

    <Fact>
    Public Sub GetRemainingBitsShowsTheCountOfTheTypedOrThisAddress()
        Window.tabMain.SelectedTab = Window.tpQuotaChecker
        Window.txtQuoChk_IPAddress.Text = " 10.9.8.7 "
        Window.btnQuoChk_GetRemainingBits.PerformClick()
        Assert.Equal({StartingBits.ToString()}, Results(Window.lvQuoChk_Results))

        Window.txtQuoChk_IPAddress.Text = ""
        Window.btnQuoChk_GetRemainingBits.PerformClick()
        ' A blank box asks for the quota of the calling address. That is compared with a fresh
        ' QuotaChecker's answer, which agrees because a quota request spends no bits.
        Assert.Equal({New QuotaChecker().GetRemainingBits().ToString()}, Results(Window.lvQuoChk_Results))
    End Sub

End Class

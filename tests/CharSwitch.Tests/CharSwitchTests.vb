''' <summary>
''' Tests the CharSwitch plug-in against a TestHost that only records what the plug-in registers and
''' holds a zero-filled file buffer. Start creates the plug-in, initializes it through IPlugin and
''' returns it, and the tests then use it as the plug-in's form. The three shared arrays line up by
''' index: slot i names a combo box, Addresses(i) is where its 4-byte value sits, and Codes(k) is
''' the value expected for box index k. With EU set, both the offset and the stored value grow by
''' 80, and the tests check that showing the form reads these values, choosing an entry writes them,
''' and closing hides the form instead of disposing it.
''' </summary>
Public Class CharSwitchTests
    ''' <summary>
    ''' Box finds each combo box by this name in form.Controls, so the order here must match
    ''' Addresses.
    ''' </summary>
    Private Shared ReadOnly Slots() As String = {"Sonic", "Tails", "Knuckles", "Amy", "Gamma", "Big", "Tails2", "Sonic2", "KnucklesBoss", "SonicBoss", "GammaBoss"}
    ''' <summary>
    ''' The highest offset with the EU shift, 745652 + 80 = 745732, plus 4 bytes ends at 745736,
    ''' inside the 745801-byte test file.
    ''' </summary>
    Private Shared ReadOnly Addresses() As Integer = {88053, 88159, 88101, 88248, 88288, 88207, 519617, 514588, 745616, 745580, 745652}
    ''' <summary>
    ''' Slots past the sixth reuse these through i Mod 6, so slot 6 expects Codes(0).
    ''' </summary>
    Private Shared ReadOnly Codes() As UInteger = {4827568UI, 4593408UI, 4695920UI, 4762608UI, 4731952UI, 4786688UI}

    ''' <summary>
    ''' The loading program's part: hands the file in and records what the plug-in registers.
    ''' </summary>
    Private Class TestHost
        Implements IHost
        Public EU As Boolean
        Public MenuText As String
        Public MenuForm As Form
        Public UncheckedForm As Form
        Public ReadOnly Property PluginFolder As String Implements IHost.PluginFolder
        Public ReadOnly Property DataFolder As String Implements IHost.DataFolder
        ''' <summary>
        ''' New Byte(745800) gives 745801 zero bytes.
        ''' </summary>
        Public Property file As Byte() = New Byte(745800) {} Implements IHost.file
        Public Property CleanFile As String Implements IHost.CleanFile

        Public Function AdjustEU(address As UInteger, Optional offset As Integer = 80) As UInteger Implements IHost.AdjustEU
            ' For example, 88053 becomes 88133 when EU is True.
            Return If(EU, address + CUInt(offset), address)
        End Function
        Public Function isByte(text As String) As Boolean Implements IHost.isByte
            Return False
        End Function
        Public Function isWord(text As String) As Boolean Implements IHost.isWord
            Return False
        End Function
        Public Function isDWord(text As String) As Boolean Implements IHost.isDWord
            Return False
        End Function
        Public Function isFloat(text As String) As Boolean Implements IHost.isFloat
            Return False
        End Function
        ''' <summary>
        ''' Only the last registration is kept.
        ''' </summary>
        Public Sub AddMenuItem(text As String, form As Form) Implements IHost.AddMenuItem
            MenuText = text
            MenuForm = form
        End Sub
        Public Sub UncheckMenuItem(form As Form) Implements IHost.UncheckMenuItem
            UncheckedForm = form
        End Sub
    End Class

    Private Shared Function Start(host As TestHost) As Global.CharSwitch.CharSwitch
        Dim plugin As New Global.CharSwitch.CharSwitch()
        CType(plugin, IPlugin).Initialize(host)
        Return plugin
    End Function

    Private Shared Function Box(form As Form, slot As Integer) As ComboBox
        Return CType(form.Controls(Slots(slot)), ComboBox)
    End Function

    <Fact>
    Public Sub InitializeRegistersMenuItem()
        Dim host As New TestHost()
        Using form = Start(host)
            Assert.Equal("C&haracter Switch", host.MenuText)
            Assert.Same(form, host.MenuForm)
        End Using
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub ShowLoadsEachSlotFromItsAddress(eu As Boolean)
        Dim host As New TestHost With {.EU = eu}
        For i = 0 To Slots.Length - 1
            ' In EU mode both the value and the offset are shifted, so slot 0 gets 4827648 at
            ' 88133.
            BitConverter.GetBytes(Codes(i Mod 6) + If(eu, 80UI, 0UI)).CopyTo(host.file, Addresses(i) + If(eu, &H50, 0))
        Next
        ' This snapshot lets the test show that loading the boxes writes nothing back.
        Dim before = CType(host.file.Clone(), Byte())
        Using form = Start(host)
            form.Show()
            For i = 0 To Slots.Length - 1
                Assert.Equal(i Mod 6, Box(form, i).SelectedIndex)
            Next
        End Using
        Assert.Equal(before, host.file)
    End Sub

    <Fact>
    Public Sub UnknownValueLeavesBoxEmptyAndFileUnchanged()
        Dim host As New TestHost()
        ' 12345 matches none of the Codes, so no entry should be selected.
        BitConverter.GetBytes(12345UI).CopyTo(host.file, Addresses(0))
        Dim before = CType(host.file.Clone(), Byte())
        Using form = Start(host)
            form.Show()
            Assert.Equal(-1, Box(form, 0).SelectedIndex)
        End Using
        Assert.Equal(before, host.file)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub ChoosingWritesValueAtSlotAddress(eu As Boolean)
        Dim host As New TestHost With {.EU = eu}
        Using form = Start(host)
            form.Show()
            For i = 0 To Slots.Length - 1
                ' Setting the index must write at once, so slot 5 with index 0 is checked for
                ' Codes(0) straight away.
                Box(form, i).SelectedIndex = (i + 1) Mod 6
                Assert.Equal(Codes((i + 1) Mod 6) + If(eu, 80UI, 0UI), BitConverter.ToUInt32(host.file, Addresses(i) + If(eu, &H50, 0)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClosingUnchecksMenuItemAndHides()
        Dim host As New TestHost()
        Using form = Start(host)
            form.Show()
            ' A close that is cancelled and hidden leaves the form undisposed and reports it
            ' through UncheckMenuItem, and Using still disposes it afterwards.
            form.Close()
            Assert.Same(form, host.UncheckedForm)
            Assert.False(form.Visible)
            Assert.False(form.IsDisposed)
        End Using
    End Sub
End Class

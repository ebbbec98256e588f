''' <summary>
''' Lets the user view and change eleven four-byte values in the host's loaded file through combo
''' boxes, each bound to a fixed byte offset. When the form becomes visible, LoadData reads every
''' offset and selects the matching table entry, and each later selection change writes the chosen
''' entry back to the same offset. The value Initialize gets from AdjustEU decides which table is
''' used and whether offsets move by &amp;H50, so Initialize must run before the form is shown.
''' Closing only hides the form so it can be reopened.
''' </summary>
Public Class CharSwitch
    Implements PluginSystem.IPlugin
    ''' <summary>
    ''' Parallel lookup tables: a combo box index picks the same position in values when ver is 0
    ''' and in valuesE otherwise, so both need one entry per combo item, in the same order.
    ''' </summary>
    Private values() As UInteger = {4827568UI, 4593408UI, 4695920UI, 4762608UI, 4731952UI, 4786688UI}
    Private valuesE() As UInteger = {4827648UI, 4593488UI, 4696000UI, 4762688UI, 4732032UI, 4786768UI}
    Private ObjHost As PluginSystem.IHost
    Private ver As Integer
    Friend Sub LoadData()
        ChkData(Sonic, 88053)
        ChkData(Tails, 88159)
        ChkData(Knuckles, 88101)
        ChkData(Amy, 88248)
        ChkData(Gamma, 88288)
        ChkData(Big, 88207)
        ChkData(Tails2, 519617)
        ChkData(Sonic2, 514588)
        ChkData(KnucklesBoss, 745616)
        ChkData(SonicBoss, 745580)
        ChkData(GammaBoss, 745652)
    End Sub
    ''' <summary>
    ''' Reads a UInt32 in machine byte order at address, or &amp;H50 (80) bytes later when ver is
    ''' nonzero, so 88053 becomes 88133. A value missing from the table gives -1, which clears the
    ''' selection. Setting SelectedIndex also fires the matching change handler, which writes the
    ''' same value back.
    ''' </summary>
    Private Sub ChkData(ByVal control As ComboBox, ByVal address As UInteger)
        If ver = 0 Then
            control.SelectedIndex = Array.IndexOf(values, BitConverter.ToUInt32(ObjHost.file, address))
        Else
            control.SelectedIndex = Array.IndexOf(valuesE, BitConverter.ToUInt32(ObjHost.file, address + &H50))
        End If
    End Sub

    Private Sub Sonic_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Sonic.SelectedIndexChanged
        WriteData(Sonic, 88053)
    End Sub
    Private Sub WriteData(ByVal control As ComboBox, ByVal address As UInteger)
        ' A cleared selection writes nothing, so a value the table doesn't hold stays unchanged in
        ' the file.
        If control.SelectedIndex <> -1 Then
            If ver = 0 Then
                BitConverter.GetBytes(values(control.SelectedIndex)).CopyTo(ObjHost.file, address)
            Else
                BitConverter.GetBytes(valuesE(control.SelectedIndex)).CopyTo(ObjHost.file, address + &H50)
            End If
        End If
    End Sub

    Private Sub Tails_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Tails.SelectedIndexChanged
        WriteData(Tails, 88159)
    End Sub

    Private Sub Knuckles_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Knuckles.SelectedIndexChanged
        WriteData(Knuckles, 88101)
    End Sub

    Private Sub Amy_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Amy.SelectedIndexChanged
        WriteData(Amy, 88248)
    End Sub

    Private Sub Gamma_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Gamma.SelectedIndexChanged
        WriteData(Gamma, 88288)
    End Sub

    Private Sub Big_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Big.SelectedIndexChanged
        WriteData(Big, 88207)
    End Sub

    Private Sub Tails2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Tails2.SelectedIndexChanged
        WriteData(Tails2, 519617)
    End Sub

    Private Sub Sonic2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Sonic2.SelectedIndexChanged
        WriteData(Sonic2, 514588)
    End Sub

    Private Sub KnucklesBoss_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles KnucklesBoss.SelectedIndexChanged
        WriteData(KnucklesBoss, 745616)
    End Sub

    Private Sub SonicBoss_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles SonicBoss.SelectedIndexChanged
        WriteData(SonicBoss, 745580)
    End Sub

    Private Sub GammaBoss_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles GammaBoss.SelectedIndexChanged
        WriteData(GammaBoss, 745652)
    End Sub

    Private Sub CharSwitch_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ObjHost.UncheckMenuItem(Me)
        ' Cancelling the close and hiding keeps this instance for the host's menu item to show
        ' again; becoming visible then reloads the selections.
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub CharSwitch_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then LoadData()
    End Sub

    Public Sub Initialize(ByVal host As PluginSystem.IHost) Implements PluginSystem.IPlugin.Initialize
        ObjHost = host
        ver = ObjHost.AdjustEU(0, 1)
        ObjHost.AddMenuItem("C&haracter Switch", Me)
    End Sub
End Class

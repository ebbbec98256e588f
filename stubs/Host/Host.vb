''' <summary>
''' Stand-in for the program that loads the plug-ins, which is not part of this project. It reads
''' one file, hands it to every plug-in in the plugins folder through IHost, and saves it back.
''' Start: mono Host.exe &lt;file&gt; [EU]
''' </summary>
Public Class Host
    Inherits Form
    Implements PluginSystem.IHost

    Private ReadOnly FileName As String
    Private ReadOnly EU As Boolean
    Private ReadOnly PluginsMenu As New ToolStripMenuItem("&Plugins")
    Private ReadOnly MenuItems As New Dictionary(Of Form, ToolStripMenuItem)

    Public Shared Sub Main(ByVal args() As String)
        Application.Run(New Host(args(0), args.Length > 1 AndAlso args(1) = "EU"))
    End Sub

    Public Sub New(ByVal fileName As String, ByVal eu As Boolean)
        Me.FileName = fileName
        Me.EU = eu
        Me.file = IO.File.ReadAllBytes(fileName)
        Me.Text = "Host - " & IO.Path.GetFileName(fileName)
        Me.ClientSize = New Drawing.Size(300, 100)
        Dim fileMenu As New ToolStripMenuItem("&File")
        fileMenu.DropDownItems.Add("&Save", Nothing, Sub() IO.File.WriteAllBytes(Me.FileName, Me.file))
        Me.MainMenuStrip = New MenuStrip()
        Me.MainMenuStrip.Items.AddRange({fileMenu, Me.PluginsMenu})
        Me.Controls.Add(Me.MainMenuStrip)
        For Each dll In IO.Directory.GetFiles(Me.PluginFolder, "*.dll")
            For Each t In Reflection.Assembly.LoadFrom(dll).GetExportedTypes()
                If GetType(PluginSystem.IPlugin).IsAssignableFrom(t) AndAlso Not t.IsAbstract Then
                    CType(Activator.CreateInstance(t), PluginSystem.IPlugin).Initialize(Me)
                End If
            Next
        Next
    End Sub

    Public ReadOnly Property PluginFolder As String = IO.Path.Combine(Application.StartupPath, "plugins") Implements PluginSystem.IHost.PluginFolder
    Public ReadOnly Property DataFolder As String = IO.Path.Combine(Application.StartupPath, "data") Implements PluginSystem.IHost.DataFolder
    Public Property file As Byte() Implements PluginSystem.IHost.file
    Public Property CleanFile As String Implements PluginSystem.IHost.CleanFile

    Public Function AdjustEU(ByVal address As UInteger, Optional ByVal offset As Integer = 80) As UInteger Implements PluginSystem.IHost.AdjustEU
        Return If(Me.EU, CUInt(address + offset), address)
    End Function

    Public Function isByte(ByVal text As String) As Boolean Implements PluginSystem.IHost.isByte
        Return Byte.TryParse(text, Nothing)
    End Function

    Public Function isWord(ByVal text As String) As Boolean Implements PluginSystem.IHost.isWord
        Return UShort.TryParse(text, Nothing)
    End Function

    Public Function isDWord(ByVal text As String) As Boolean Implements PluginSystem.IHost.isDWord
        Return UInteger.TryParse(text, Nothing)
    End Function

    Public Function isFloat(ByVal text As String) As Boolean Implements PluginSystem.IHost.isFloat
        Return Single.TryParse(text, Nothing)
    End Function

    ''' <summary>
    ''' The form is shown on its own, neither owned nor MDI: a plug-in that cancels its close must
    ''' not keep the main window from closing.
    ''' </summary>
    Public Sub AddMenuItem(ByVal text As String, ByVal form As Form) Implements PluginSystem.IHost.AddMenuItem
        Dim item As New ToolStripMenuItem(text)
        AddHandler item.Click, Sub()
                                   If item.Checked Then form.Hide() Else form.Show()
                                   item.Checked = Not item.Checked
                               End Sub
        Me.MenuItems(form) = item
        Me.PluginsMenu.DropDownItems.Add(item)
    End Sub

    Public Sub UncheckMenuItem(ByVal form As Form) Implements PluginSystem.IHost.UncheckMenuItem
        Me.MenuItems(form).Checked = False
    End Sub
End Class

using System.Diagnostics;
using System.Windows.Forms;

namespace PluginSystem.My {
    [global::Microsoft.VisualBasic.HideModuleName()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    internal sealed class MySettingsProperty {
        
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")]
        internal static global::PluginSystem.My.Settings Settings {
            get {
                return global::PluginSystem.My.Settings.Default;
            }
        }
    }
}

using System.ComponentModel;
using System.Diagnostics;
using System.Windows.Forms;

namespace PluginSystem.My {
    [System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "8.0.0.0")]
    [EditorBrowsable(EditorBrowsableState.Never)]
    class MyComputer : Microsoft.VisualBasic.Devices.Computer {

        [DebuggerHidden()]
        [EditorBrowsable(EditorBrowsableState.Never)]
        public MyComputer() {
        }
    }
}

/*
 * Empty application-base class, marked as generated template code and hidden from editor listings,
 * that adds nothing beyond its constructor.
 */
using System.ComponentModel;
using System.Diagnostics;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.ApplicationServices;

namespace NEGVisualConta.My {
    [EditorBrowsable(EditorBrowsableState.Never), global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "8.0.0.0")]
    internal class MyApplication : ApplicationBase {
        [DebuggerNonUserCode()]
        public MyApplication() {
        }
    }
}

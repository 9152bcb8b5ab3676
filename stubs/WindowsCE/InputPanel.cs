// Stand-in for Microsoft.WindowsCE.Forms.InputPanel, the handheld's soft keyboard (a device this
// machine does not have). It keeps whether the keyboard is shown; nothing is drawn.
using System;
using System.ComponentModel;

namespace Microsoft.WindowsCE.Forms
{
    public class InputPanel : Component
    {
        public InputPanel() { }

        public bool Enabled { get; set; }
    }
}

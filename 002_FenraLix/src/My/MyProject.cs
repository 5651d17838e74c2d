/*
 * Holds a single MyApplication in m_App, created on the first read of Application, which
 * MyApplication.Main uses to run the program.
 */
namespace FenraLix.My
{
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System.CodeDom.Compiler;
    using System.ComponentModel.Design;
    using System.Diagnostics;

    [StandardModule, HideModuleName, GeneratedCode("MyTemplate", "10.0.0.0")]
    internal sealed class MyProject
    {
        private static MyApplication m_App;

        [HelpKeyword("My.Application")]
        internal static MyApplication Application
        {
            [DebuggerHidden]
            get
            {
                if (m_App == null)
                {
                    m_App = new MyApplication();
                }
                return m_App;
            }
        }
    }
}

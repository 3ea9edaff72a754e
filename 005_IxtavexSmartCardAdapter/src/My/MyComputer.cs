namespace Ixtavex.SmartCardAdapter.My {
    
    /// <summary>
    /// Permite tener acceso a objetos que facilitan la plataforma .NET.
    /// </summary>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "8.0.0.0")]
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal class MyComputer : global::Microsoft.VisualBasic.Devices.Computer {
        
        /// <summary>
        /// Inicializa una nueva instancia de la clase MyComputer.
        /// </summary>
		[global::System.Diagnostics.DebuggerHidden()]
		[global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
		public MyComputer() : 
			    base() {
		}
    }
}

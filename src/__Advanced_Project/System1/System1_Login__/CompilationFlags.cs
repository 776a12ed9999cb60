/*
 * Declares one compile-time boolean flag in a standard module.
 */
using Microsoft.VisualBasic.CompilerServices;

namespace __Advanced_Project.System1.System1_Login__ {
    [StandardModule()]
    public sealed class CompilationFlags {
        /// <summary>
        /// Callers embed this const value, so rebuild them after changing it.
        /// </summary>
        public const bool EnableCurrentDirectoryWrapper = true;
    }
}

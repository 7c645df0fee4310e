using System;
using System.Diagnostics.CodeAnalysis;
using System.Net.Http;
using Refit;

namespace UniverseLib.Service.RefitInternalGenerated
{
    /// <summary>
    /// Marker attribute with no behavior of its own; only its presence and its two flags matter.
    /// Without an access modifier the class is internal, so it is visible only inside this
    /// assembly.
    /// </summary>
    [global::System.Diagnostics.CodeAnalysis.ExcludeFromCodeCoverage]
    [global::System.AttributeUsage(global::System.AttributeTargets.Class | global::System.AttributeTargets.Struct | global::System.AttributeTargets.Enum | global::System.AttributeTargets.Constructor | global::System.AttributeTargets.Method | global::System.AttributeTargets.Property | global::System.AttributeTargets.Field | global::System.AttributeTargets.Event | global::System.AttributeTargets.Interface | global::System.AttributeTargets.Delegate)]
    sealed class PreserveAttribute : global::System.Attribute
    {
        //
        // Summary:
        //     Flag to indicate whether the decorated member should be preserved. Optional, the
        //     default value is 'true'.
        public bool AllMembers;
        //
        // Summary:
        //     Flag to indicate whether the decorated element should be re-written.
        public bool Conditional;
        //
        // Summary:
        //     Tags the decorated element to be preserved.
        public PreserveAttribute() { }
    }
}

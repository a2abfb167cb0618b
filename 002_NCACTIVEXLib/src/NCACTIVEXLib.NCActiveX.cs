/*
 * Declares the COM interface whose CoClass attribute lets `new NCActiveX()` create an
 * NCActiveXClass, exposing the _DNCActiveX members.
 */
namespace NCACTIVEXLib
{
    using System.Runtime.CompilerServices;
    using global::System;
    using global::System.Runtime.InteropServices;
    
    [ComImport]
    [CoClass(typeof(NCActiveXClass))]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [Guid("6F134C70-34B8-4712-91A0-AE3428CDC1D4")]
    public interface NCActiveX : _DNCActiveX
    {
    }
}

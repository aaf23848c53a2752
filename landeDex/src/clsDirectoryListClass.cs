/*
 * Exposes a COM collection of clsDirectoryItem objects. ClassInterfaceType.None means COM clients
 * reach it only through the interfaces it implements. Item hands its index straight to At, and
 * Count reports the length of items.
 */
namespace landeDex {
    using System;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    ///The class clsDirectoryListClass implements exposes the following interface functions/properties:
    ///+ Item
    ///+ Count
    ///</summary>
    [System.Runtime.InteropServices.GuidAttribute("B78D633D-0D87-44BF-93B2-409EEA43A9D1")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public partial class clsDirectoryListClass : _clsDirectoryList, clsDirectoryList {

        /// <summary>
        /// Index arrives by ref as a VARIANT and goes to At unchanged, with no checks here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        public virtual clsDirectoryItem Item([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Index) => At(Index);

        /// <summary>
        /// Reads items.Length directly, so an empty array gives 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        public virtual int Count() => items.Length;
    }
}

/*
 * Declares a dispatch-only COM interface with eight members that each receive one Project,
 * numbered by DispIds 1 through 8. Each member has a delegate with the same name after its prefix
 * and the same single Project parameter. The interface has no body of its own: the runtime binds
 * it through its GUID and reaches members through IDispatch by number.
 */
namespace MSProject
{
    using System.Diagnostics.CodeAnalysis;
    using System.CodeDom.Compiler;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    
    
    /// <summary>
    /// ComImport ties this interface to the COM type with exactly this GUID, so changing the GUID
    /// breaks that binding.
    /// </summary>
    [ComImport()]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FHidden)]
    [GuidAttribute("F81DD3C0-5089-11CF-A49D-00AA00574C74")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _EProjectDoc
    {
        
        /// <summary>
        /// With InterfaceIsIDispatch, calls go through IDispatch by DispId rather than by
        /// declaration order, so each number must stay paired with its method; swapping two would
        /// deliver one call to the other method.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Open([MarshalAs(UnmanagedType.Interface)] Project pj);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeClose([MarshalAs(UnmanagedType.Interface)] Project pj);
        
        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeSave([MarshalAs(UnmanagedType.Interface)] Project pj);
        
        [DispId(4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforePrint([MarshalAs(UnmanagedType.Interface)] Project pj);
        
        [DispId(5)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Calculate([MarshalAs(UnmanagedType.Interface)] Project pj);
        
        [DispId(6)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Change([MarshalAs(UnmanagedType.Interface)] Project pj);
        
        [DispId(7)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Activate([MarshalAs(UnmanagedType.Interface)] Project pj);
        
        [DispId(8)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Deactivate([MarshalAs(UnmanagedType.Interface)] Project pj);
    }
    
    /// <summary>
    /// ComVisible(false) keeps this delegate out of COM type export; its parameter list repeats
    /// that of Open.
    /// </summary>
    [ComVisible(false)]
    public delegate void _EProjectDoc_OpenEventHandler([MarshalAs(UnmanagedType.Interface)] Project pj);
    
    [ComVisible(false)]
    public delegate void _EProjectDoc_BeforeCloseEventHandler([MarshalAs(UnmanagedType.Interface)] Project pj);
    
    [ComVisible(false)]
    public delegate void _EProjectDoc_BeforeSaveEventHandler([MarshalAs(UnmanagedType.Interface)] Project pj);
    
    [ComVisible(false)]
    public delegate void _EProjectDoc_BeforePrintEventHandler([MarshalAs(UnmanagedType.Interface)] Project pj);
    
    [ComVisible(false)]
    public delegate void _EProjectDoc_CalculateEventHandler([MarshalAs(UnmanagedType.Interface)] Project pj);
    
    [ComVisible(false)]
    public delegate void _EProjectDoc_ChangeEventHandler([MarshalAs(UnmanagedType.Interface)] Project pj);
    
    [ComVisible(false)]
    public delegate void _EProjectDoc_ActivateEventHandler([MarshalAs(UnmanagedType.Interface)] Project pj);
    
    /// <summary>
    /// Pairs with Deactivate, DispId 8, the last member of the interface.
    /// </summary>
    [ComVisible(false)]
    public delegate void _EProjectDoc_DeactivateEventHandler([MarshalAs(UnmanagedType.Interface)] Project pj);
}

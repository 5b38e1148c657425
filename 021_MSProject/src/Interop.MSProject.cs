/*
 * Declares managed views of a COM server's objects so that .NET code can call them through
 * interop: Window and Windows reach open windows, Year and Years reach the years of a calendar,
 * and _EProjectApp with its delegates describes the events the server raises. No type here holds
 * state or logic. Every interface member is declared InternalCall on a ComImport interface, so the
 * runtime routes each call to the COM object that the interface was cast from. A caller usually
 * reads Windows.ActiveWindow or indexes Windows or Years, then gets or sets properties on the
 * Window or Year it gets back. Event handlers receive server objects as parameters and can write
 * back through their ref Cancel flags.
 */
namespace MSProject {
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// Window is dispatch-only. TypeLibType 4096 is the FDispatchable flag and InterfaceType 2 is
    /// InterfaceIsIDispatch, so every call goes through IDispatch and binds by the DispId on each
    /// member rather than by its position, and the member order here carries no meaning.
    /// DefaultMember names Caption, which matches Caption's DispId 0, so late-bound callers that
    /// use the object's default value read or write Caption.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("00020B02-0000-0000-C000-000000000046")]
    [System.Reflection.DefaultMemberAttribute("Caption")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    public interface Window {
        
        /// <summary>
        /// Caption is read/write. The same DispId 0 sits on the property and on both accessors,
        /// because COM sees get and set as two calls to one id. These accessors, like the other
        /// read/write properties in Window, carry InternalCall without PreserveSig.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        string Caption {
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Visible follows the same pattern as Caption under its own DispId 3, and so do the
        /// position and size properties below.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        bool Visible {
            [System.Runtime.InteropServices.DispIdAttribute(3)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(3)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// The getter casts whatever number the server sends to PjWindowState, so a value with no
        /// named member in that enum still comes back as is rather than failing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        PjWindowState WindowState {
            [System.Runtime.InteropServices.DispIdAttribute(2)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(2)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Left, Top, Width and Height are four separate properties, so each value is its own
        /// server call. For example, moving a window by setting Left and then Top is two round
        /// trips, and the window briefly sits at the new Left with the old Top.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        int Left {
            [System.Runtime.InteropServices.DispIdAttribute(4)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(4)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        int Top {
            [System.Runtime.InteropServices.DispIdAttribute(5)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(5)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        int Width {
            [System.Runtime.InteropServices.DispIdAttribute(6)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(6)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        int Height {
            [System.Runtime.InteropServices.DispIdAttribute(7)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(7)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// The read-only getters from here on carry PreserveSig as well as InternalCall, which asks
        /// for the signature to be kept exactly as declared. MarshalAs Interface hands the server
        /// object back as the named interface type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(65524)]
        Application Application {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(65524)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
            get;
        }
        
        /// <summary>
        /// Parent is typed object and marshaled as IDispatch, so the caller gets a late-bound
        /// reference and must cast it or use dynamic to reach its members. Year.Parent, by
        /// contrast, is typed Calendar.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(65523)]
        object Parent {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [System.Runtime.InteropServices.DispIdAttribute(65523)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
            get;
        }
        
        /// <summary>
        /// Index comes back as a VARIANT (UnmanagedType.Struct) boxed into object, so its runtime
        /// type depends on what the server puts in it. Check that type before unboxing rather than
        /// casting straight to int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(65527)]
        object Index {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.InteropServices.DispIdAttribute(65527)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
            get;
        }
        
        /// <summary>
        /// ActivePane, TopPane and BottomPane are three separate read-only getters (DispIds 11, 12
        /// and 13), each returning a Pane as an interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        Pane ActivePane {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(11)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        Pane TopPane {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(12)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        Pane BottomPane {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(13)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
            get;
        }
        
        /// <summary>
        /// Close (DispId 9) and Activate (DispId 10) take no arguments and return nothing, so the
        /// caller gets no result to inspect.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void Close();
        
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void Activate();
    }
    
    /// <summary>
    /// Windows is a dispatch-only collection of Window objects. It does not extend IEnumerable and
    /// declares no GetEnumerator, so a C# foreach over it will not compile. Callers walk it with
    /// Count and the indexer, and the server decides which index value comes first.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.GuidAttribute("00020B03-0000-0000-C000-000000000046")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((short)(2)))]
    public interface Windows {
        
        /// <summary>
        /// Application and Parent repeat Window's getters with the same DispIds and marshaling.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(65524)]
        Application Application {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(65524)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(65523)]
        object Parent {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [System.Runtime.InteropServices.DispIdAttribute(65523)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
            get;
        }
        
        /// <summary>
        /// ActiveWindow returns the window that the server reports as active, with no need to index
        /// the collection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(51)]
        Window ActiveWindow {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(51)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
            get;
        }
        
        /// <summary>
        /// Count is an int here, while Year and Years report Count as a short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(65525)]
        int Count {
            [System.Runtime.InteropServices.DispIdAttribute(65525)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
            get;
        }
        
        /// <summary>
        /// The indexer is DispId 0, the default member, and takes its key as an object marshaled as
        /// a VARIANT, so the C# type of the argument decides the VARIANT type the server receives.
        /// For example, passing 1 sends a 4-byte integer VARIANT and passing 1L sends an 8-byte
        /// one. In marks the key as input only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        Window this[[System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index] {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
            get;
        }
    }
    
    /// <summary>
    /// Year has no InterfaceType attribute, so it is treated as a dual interface, and TypeLibType
    /// 4160 adds the FDual flag to FDispatchable. Early-bound calls go through the vtable in
    /// declaration order, with each accessor taking its own slot. Reordering, inserting or removing
    /// members here would send calls to the wrong slot. DefaultMember points at Name, the getter
    /// with DispId 0.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4160)))]
    [System.Runtime.InteropServices.GuidAttribute("000C0C4B-0000-0000-C000-000000000046")]
    [System.Reflection.DefaultMemberAttribute("Name")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface Year {
        
        /// <summary>
        /// Calendar (DispId 1) and Parent (DispId 65523) are both typed Calendar. Both stay
        /// declared because each holds its own vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        Calendar Calendar {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(1)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Shift1 to Shift3 sit here, while Shift4 and Shift5 come after Months at DispIds 11 and
        /// 12. Keep that split, because slot order follows declaration order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        Shift Shift1 {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(2)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        Shift Shift2 {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(3)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        Shift Shift3 {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(4)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Working is two methods rather than a C# property because the getter returns bool while
        /// the setter takes object, and C# needs both accessors of a property to share one type.
        /// Both methods carry DispId 5, so late-bound callers still see a single property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_Working();
        
        /// <summary>
        /// fWorking is sent as a VARIANT, so a bool argument such as true arrives as a
        /// VARIANT_BOOL. Any other type reaches the server as that type's VARIANT, and the server
        /// decides how to handle it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_Working([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object fWorking);
        
        /// <summary>
        /// Default takes no arguments and returns nothing. A caller that depends on Working or the
        /// shifts afterwards has to read them again, because this call reports no result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Default();
        
        /// <summary>
        /// Count and Index are shorts here, unlike Windows.Count, which is an int. Unlike
        /// Window.Index, Year.Index is a plain short rather than a VARIANT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(65525)]
        short Count {
            [System.Runtime.InteropServices.DispIdAttribute(65525)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(65524)]
        Application Application {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(65524)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(65523)]
        Calendar Parent {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(65523)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(65527)]
        short Index {
            [System.Runtime.InteropServices.DispIdAttribute(65527)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Name is read-only and, through DispId 0 and DefaultMember, is the object's default
        /// value. MarshalAs BStr states that the server returns it as a COM BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        string Name {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Months sits between Name and Shift4, and its slot position is part of the dual layout,
        /// so keep it in place.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        Months Months {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(10)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Shift4 and Shift5 follow Months rather than Shift3. Keep them here so their vtable slots
        /// stay after Months.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        Shift Shift4 {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(11)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        Shift Shift5 {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(12)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
    }
    
    /// <summary>
    /// Years is a dual collection of Year objects (TypeLibType 4160, no InterfaceType), so its
    /// member order is also its slot order. Unlike Windows it extends IEnumerable, so foreach works
    /// on it.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4160)))]
    [System.Runtime.InteropServices.GuidAttribute("000C0C4A-0000-0000-C000-000000000046")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface Years : System.Collections.IEnumerable {
        
        /// <summary>
        /// Years.Count is a short, and Years.Parent is typed Calendar, the same as on Year.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(65525)]
        short Count {
            [System.Runtime.InteropServices.DispIdAttribute(65525)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(65524)]
        Application Application {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(65524)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(65523)]
        Calendar Parent {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(65523)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// DispId -4 is the standard COM new-enumerator id. EnumeratorToEnumVariantMarshaler wraps
        /// the server's IEnumVARIANT as a managed IEnumerator, so foreach yields each item as
        /// object, and typing the loop variable as Year performs the cast. TypeLibFunc 1024 is the
        /// FNonBrowsable flag.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(1024)))]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, C" +
            "ustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3" +
            "a")]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// This DispId 0 indexer takes a VARIANT key, as on Windows. For example, passing (short)1
        /// sends a 2-byte integer VARIANT, while passing 1 sends a 4-byte one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        Year this[[System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index] {
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
    }
    
    /// <summary>
    /// Declares the events the server raises. TypeLibType 4112 is FDispatchable plus FHidden, and
    /// InterfaceType 2 makes the interface dispatch-only. The server therefore calls a sink by
    /// DispId, and the declaration order here, which differs from DispId order, has no effect. A
    /// managed sink implementing this interface must keep every DispId unchanged, because that
    /// number is how each event finds its method.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("7B7597D0-0C9F-11D0-8C43-00A0C904DCD4")]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Int16)(4112)))]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((System.Int16)(2)))]
    public interface _EProjectApp {
        /// <summary>
        /// NewProject (DispId 1) and ProjectCalculate (DispId 5) are the only two events without a
        /// ref parameter, so their handlers can pass nothing back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void NewProject([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj);
        
        /// <summary>
        /// Each Before...Delete event passes the item and a ref bool Cancel. Because Cancel is
        /// passed by reference, a value the handler writes is visible to the raiser once the
        /// handler returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ProjectBeforeTaskDelete([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Task tsk, ref bool Cancel);
        
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ProjectBeforeResourceDelete([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Resource res, ref bool Cancel);
        
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ProjectBeforeAssignmentDelete([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Assignment asg, ref bool Cancel);
        
        /// <summary>
        /// The change events add the field being changed and the proposed value, as a VARIANT in
        /// NewVal. NewVal's runtime type depends on the field, so check it before unboxing. Task
        /// and resource changes use PjField, and assignment changes use PjAssignmentField.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ProjectBeforeTaskChange([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Task tsk, PjField Field, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object NewVal, ref bool Cancel);
        
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ProjectBeforeResourceChange([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Resource res, PjField Field, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object NewVal, ref bool Cancel);
        
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ProjectBeforeAssignmentChange([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Assignment asg, PjAssignmentField Field, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object NewVal, ref bool Cancel);
        
        /// <summary>
        /// The Before...New events pass the Project plus Cancel, not a task, resource or
        /// assignment.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ProjectBeforeTaskNew([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj, ref bool Cancel);
        
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ProjectBeforeResourceNew([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj, ref bool Cancel);
        
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ProjectBeforeAssignmentNew([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj, ref bool Cancel);
        
        /// <summary>
        /// ProjectBeforeClose has DispId 2 even though it is declared after the DispId 14 event.
        /// Order does not matter for this dispatch-only interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ProjectBeforeClose([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj, ref bool Cancel);
        
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ProjectBeforePrint([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj, ref bool Cancel);
        
        /// <summary>
        /// SaveAsUi is a bool passed by value ahead of Cancel. Only Cancel is ref, so a change to
        /// SaveAsUi inside a handler never reaches the raiser.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ProjectBeforeSave([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj, bool SaveAsUi, ref bool Cancel);
        
        /// <summary>
        /// ProjectCalculate passes only the Project and has no Cancel.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ProjectCalculate([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj);
    }
    
    /// <summary>
    /// Each delegate below matches one _EProjectApp method parameter for parameter, with the same
    /// MarshalAs settings: 14 delegates for 14 methods. ComVisible(false) keeps the delegates out
    /// of what COM sees. A handler of one of these types can be called with exactly the arguments
    /// the matching sink method receives.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _EProjectApp_NewProjectEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj);

    /// <summary>
    /// The delete handlers take the item and ref Cancel. When several handlers are combined into
    /// one multicast delegate, each sees the Cancel value left by the one before it, because all of
    /// them share the same ref argument.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _EProjectApp_ProjectBeforeTaskDeleteEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Task tsk, ref bool Cancel);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _EProjectApp_ProjectBeforeResourceDeleteEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Resource res, ref bool Cancel);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _EProjectApp_ProjectBeforeAssignmentDeleteEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Assignment asg, ref bool Cancel);

    /// <summary>
    /// NewVal stays an object carrying a VARIANT, exactly as in the interface method, so handlers
    /// must check its runtime type themselves.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _EProjectApp_ProjectBeforeTaskChangeEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Task tsk, PjField Field, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object NewVal, ref bool Cancel);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _EProjectApp_ProjectBeforeResourceChangeEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Resource res, PjField Field, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object NewVal, ref bool Cancel);

    /// <summary>
    /// This handler takes PjAssignmentField rather than PjField, so a method written for task or
    /// resource changes will not fit this delegate type.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _EProjectApp_ProjectBeforeAssignmentChangeEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Assignment asg, PjAssignmentField Field, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object NewVal, ref bool Cancel);

    /// <summary>
    /// The task, resource and assignment New handlers all share the same Project-plus-Cancel shape,
    /// so one method can be attached to all three.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _EProjectApp_ProjectBeforeTaskNewEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj, ref bool Cancel);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _EProjectApp_ProjectBeforeResourceNewEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj, ref bool Cancel);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _EProjectApp_ProjectBeforeAssignmentNewEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj, ref bool Cancel);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _EProjectApp_ProjectBeforeCloseEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj, ref bool Cancel);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _EProjectApp_ProjectBeforePrintEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj, ref bool Cancel);

    /// <summary>
    /// As in the interface, SaveAsUi is by value and only Cancel is by reference.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _EProjectApp_ProjectBeforeSaveEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj, bool SaveAsUi, ref bool Cancel);

    /// <summary>
    /// The ProjectCalculate handler takes only the Project and has no ref parameter, so like the
    /// NewProject handler it cannot pass anything back to the raiser.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void _EProjectApp_ProjectCalculateEventHandler([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] Project pj);
}

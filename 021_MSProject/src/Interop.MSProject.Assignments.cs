#pragma warning disable 1591

namespace MSProject
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    /// <summary>
    /// Interface Assignments 
    /// Supports IEnumerable
    /// </summary>
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual))), Guid("000C0C46-0000-0000-C000-000000000046"), ComImport]
    public interface Assignments : System.Collections.IEnumerable
    {
        [DispId(65524)]
        Application Application
        {
            // Marshaling as Interface returns a typed Application reference rather than a bare
            // IDispatch, so callers need no cast.
            [return: MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(65523)]
        Project Parent
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Count is a plain int, so no VARIANT conversion happens on read.
        /// </summary>
        [DispId(65525)]
        int Count
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// The C# indexer binds to DispId 65521, which IndexerName exports as UniqueID. It does not
        /// bind to the default member, so assignments[n] sends an int to this member. C# allows
        /// only one indexer name per type, so the default member has to appear below as the plain
        /// method get_Item.
        /// </summary>
        [DispId(65521)]
        [IndexerName("UniqueID")]
        Assignment this[[In] int Index]
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// All three arguments are VARIANTs marked Optional, so C# callers may leave out any of
        /// them, and the server decides how to fill omitted ones. The new item comes back as a
        /// typed Assignment.
        /// </summary>
        [DispId(65526)]
        [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Assignment Add([In, Optional, MarshalAs(UnmanagedType.Struct)] object TaskID, [In, Optional, MarshalAs(UnmanagedType.Struct)] object ResourceID, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Units);

        /// <summary>
        /// DispId 0 makes this the default member. Its key is a VARIANT, so it can carry whatever
        /// key types the server accepts, unlike the int-only indexer above.
        /// </summary>
        [DispId(0)]
        [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Assignment get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index);

        /// <summary>
        /// DispId -4 is the standard new-enum id. The custom marshaler wraps the IEnumVARIANT
        /// returned by the server as an IEnumerator, which is what lets foreach walk the
        /// collection. The new modifier routes IEnumerable.GetEnumerator through COM, and the
        /// marshaler assembly named in the string must load at run time or the call fails.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4)]
        [TypeLibFunc(((short)(TypeLibFuncFlags.FNonBrowsable)))]
        new System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Interface Availabilities 
    /// Supports IEnumerable
    /// </summary>
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual))), Guid("1251566C-2BDF-11D2-9EAC-00C04FB92E6F"), ComImport]
    public interface Availabilities : System.Collections.IEnumerable
    {
        /// <summary>
        /// The enumeration wiring matches Assignments, but here it is declared first, so it takes
        /// the first vtable slot after the IDispatch methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4)]
        [TypeLibFunc(((short)(TypeLibFuncFlags.FNonBrowsable)))]
        new System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// This collection exposes its default member, DispId 0, directly as the C# indexer with a
        /// VARIANT key.
        /// </summary>
        [DispId(0)]
        Availability this[[In, MarshalAs(UnmanagedType.Struct)] object Index]
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(65525)]
        int Count
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// No argument is optional here. AvailableFrom and AvailableTo go as VARIANTs and
        /// AvailableUnit as a double, so every call must supply all three.
        /// </summary>
        [DispId(65526)]
        [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Availability Add([In, MarshalAs(UnmanagedType.Struct)] object AvailableFrom, [In, MarshalAs(UnmanagedType.Struct)] object AvailableTo, [In] double AvailableUnit);

        [DispId(65523)]
        Resource Parent
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(65524)]
        Application Application
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
    }

    /// <summary>
    /// Interface Availability 
    /// </summary>
    [Guid("1251566D-2BDF-11D2-9EAC-00C04FB92E6F"), ComImport, TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    public interface Availability
    {
        /// <summary>
        /// Index is read-only and shares DispId 65527 with no other member of this interface.
        /// </summary>
        [DispId(65527)]
        int Index
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Both bounds are readable and writable VARIANTs, and they take the same kinds of values
        /// that Availabilities.Add accepts.
        /// </summary>
        [DispId(1)]
        object AvailableFrom
        {
            [return: MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;

            [param: In]
            [param: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [DispId(2)]
        object AvailableTo
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;

            [param: In]
            [param: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// AvailableUnit is a plain double in both directions, with no VARIANT wrapping, unlike the
        /// two bounds.
        /// </summary>
        [DispId(3)]
        double AvailableUnit
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;

            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Delete();

        [DispId(65523)]
        Resource Parent
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(65524)]
        Application Application
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
    }
}

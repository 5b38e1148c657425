/*
 * Declares COM-imported interfaces for calendars, calendar collections and table cells of a
 * Project automation server, with each call forwarded by the runtime to the COM object. Calendar
 * and Calendars are dual interfaces, so the order of their members fixes their vtable slots. Cell
 * is dispatch-only and is called through IDispatch by DispId. A Calendars collection yields
 * Calendar items by VARIANT key or through foreach. Each Calendar leads on to its Years, WeekDays,
 * base calendar and periods.
 */
#pragma warning disable 1591

namespace MSProject
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Interface Calendar 
    /// </summary>
    [Guid("000C0C43-0000-0000-C000-000000000046"), ComImport]
    [DefaultMember("Name")]
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    public interface Calendar
    {
        /// <summary>
        /// DispId 0 together with DefaultMember makes Name the calendar's default value for
        /// late-bound callers. The string crosses as a BSTR in both directions.
        /// </summary>
        [DispId(0)]
        string Name
        {
            [return: MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;

            [param: In()]
            [param: MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Parent is typed only as object and marshaled as IDispatch, so callers must cast or
        /// late-bind to reach the owner. Calendars.Parent, by contrast, is typed as Project.
        /// </summary>
        [DispId(222298124)]
        object Parent
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(222298125)]
        Application Application
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Period is a method because it takes arguments. Start is required and Finish is Optional,
        /// both passed as VARIANTs, and a typed Period interface comes back.
        /// </summary>
        [DispId(222298126)]
        [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        Period Period([In, MarshalAs(UnmanagedType.Struct)] object Start, [In, Optional, MarshalAs(UnmanagedType.Struct)] object Finish);

        [DispId(222298127)]
        Years Years
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(222298128)]
        WeekDays WeekDays
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(222298129)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Reset();

        /// <summary>
        /// BaseCalendar returns another Calendar through this same interface, so one calendar can
        /// be followed to the next. It is read-only here.
        /// </summary>
        [DispId(222298130)]
        Calendar BaseCalendar
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(222298132)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Delete();

        /// <summary>
        /// Index is read-only and is returned as an int.
        /// </summary>
        [DispId(222298134)]
        int Index
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
    }

    /// <summary>
    /// Interface Calendars 
    /// Supports IEnumerable
    /// </summary>
    [Guid("000C0C44-0000-0000-C000-000000000046"), ComImport]
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    public interface Calendars : System.Collections.IEnumerable
    {
        [DispId(65524)]
        Application Application
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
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

        [DispId(65525)]
        int Count
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// The default member, DispId 0, serves as the C# indexer. Its key is a VARIANT, so callers
        /// may pass any key type the server accepts.
        /// </summary>
        [DispId(0)]
        Calendar this[[In, MarshalAs(UnmanagedType.Struct)] object Index]
        {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// DispId -4 is the standard new-enum id. The custom marshaler converts the server's
        /// IEnumVARIANT into an IEnumerator so that foreach works over the calendars.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4)]
        [TypeLibFunc(((short)(TypeLibFuncFlags.FNonBrowsable)))]
        new System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Interface Cell 
    /// </summary>
    [Guid("00020B19-0000-0000-C000-000000000046"), ComImport, InterfaceType(((short)(ComInterfaceType.InterfaceIsIDispatch)))]
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable)))]
    [DefaultMember("Text")]
    public interface Cell
    {
        /// <summary>
        /// Cell is declared InterfaceIsIDispatch, so each call goes through IDispatch Invoke by
        /// DispId. Unlike the dual interfaces above, its member order does not fix any vtable
        /// slots.
        /// </summary>
        [DispId(65524)]
        Application Application
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Parent is typed only as IDispatch, so reaching the owner requires a cast or late
        /// binding.
        /// </summary>
        [DispId(65523)]
        object Parent
        {
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// A cell exposes both a Task and a Resource getter, each returned as a typed interface.
        /// </summary>
        [DispId(1)]
        Task Task
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(2)]
        Resource Resource
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(3)]
        string FieldName
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// FieldID returns the PjField enum as its underlying integer value, alongside the textual
        /// FieldName above.
        /// </summary>
        [DispId(4)]
        PjField FieldID
        {
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Text is the default member through DispId 0 and DefaultMember. It has only a getter, so
        /// the cell's value can be read as a string but not written through this interface.
        /// </summary>
        [DispId(0)]
        string Text
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            get;
        }
    }
}

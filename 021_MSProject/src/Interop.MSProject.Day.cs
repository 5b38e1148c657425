/*
 * Declares a COM-imported dual interface for one day of a calendar in a Project automation server,
 * with each call forwarded by the runtime to the COM object. A day links back to its Calendar and
 * to its Month through Parent, and exposes five Shift properties, a working flag and a Default
 * method. Because the interface is dual, member order fixes the vtable slots.
 */
#pragma warning disable 1591

namespace MSProject
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    /// <summary>
    /// Interface Day 
    /// </summary>
    [Guid("000C0C52-0000-0000-C000-000000000046"), ComImport, DefaultMember("Name")]
    [TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    public interface Day
    {
        [DispId(1)]
        Calendar Calendar
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(2)]
        Shift Shift1
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(3)]
        Shift Shift2
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(4)]
        Shift Shift3
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Working is split into get_Working and set_Working, which share DispId 5. The getter
        /// returns bool while the setter takes a VARIANT, and a single C# property cannot express
        /// that, so callers pass the flag boxed as an object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        bool get_Working();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        void set_Working([In][MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object fWorking);

        /// <summary>
        /// Default takes no arguments and returns nothing, and the server decides what it resets.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        void Default();

        /// <summary>
        /// Count and Index are 16-bit shorts here, unlike the int counts on the collection
        /// interfaces.
        /// </summary>
        [DispId(65525)]
        short Count
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(65524)]
        Application Application
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(65523)]
        Month Parent
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(65527)]
        short Index
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Name is the read-only default member through DispId 0 and DefaultMember.
        /// </summary>
        [DispId(0)]
        string Name
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Shift4 and Shift5 use DispIds 7 and 8 and are declared after Name, so their vtable slots
        /// come last. Moving them would shift the layout that the server expects.
        /// </summary>
        [DispId(7)]
        Shift Shift4
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(8)]
        Shift Shift5
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
    }
}

/*
 * Declares a COM dispatch interface so managed code can call methods on a project document object.
 * Each call is sent through IDispatch by the DispId on its method rather than by name, and the
 * Guid names the interface the object is asked for.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;
using System.Reflection;

namespace MSProject
{
    [ComImport]
    [Guid("00020B00-0000-0000-C000-000000000046")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [DefaultMember("Name")]
    [TypeLibType((short)4112)]
    public interface _IProjectDoc
    {
        /// <summary>
        /// Object parameters marshal as VARIANTs, so any left out reach the COM side as missing
        /// values; Format defaults to pjMPP.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(6003)]
        void SaveAs([Optional][MarshalAs(UnmanagedType.Struct)] object Name, [Optional][DefaultParameterValue(PjFileFormat.pjMPP)] PjFileFormat Format, [Optional][MarshalAs(UnmanagedType.Struct)] object Backup, [Optional][MarshalAs(UnmanagedType.Struct)] object ReadOnly, [Optional][MarshalAs(UnmanagedType.Struct)] object TaskInformation, [Optional][MarshalAs(UnmanagedType.Struct)] object Filtered, [Optional][MarshalAs(UnmanagedType.Struct)] object Table, [Optional][MarshalAs(UnmanagedType.Struct)] object UserID, [Optional][MarshalAs(UnmanagedType.Struct)] object DatabasePassWord, [Optional][MarshalAs(UnmanagedType.Struct)] object FormatID, [Optional][MarshalAs(UnmanagedType.Struct)] object Map, [Optional][MarshalAs(UnmanagedType.Struct)] object ClearBaseline, [Optional][MarshalAs(UnmanagedType.Struct)] object ClearActuals, [Optional][MarshalAs(UnmanagedType.Struct)] object ClearResourceRates, [Optional][MarshalAs(UnmanagedType.Struct)] object ClearFixedCosts);

        /// <summary>
        /// DispIds must match the object's type library, or calls reach the wrong member.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(13)]
        void Activate();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(78)]
        void LevelClearDates();

        /// <summary>
        /// Value is passed as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(79)]
        void AppendNotes([MarshalAs(UnmanagedType.BStr)] string Value);
    }
}

/*
 * Declares COM-imported dual interfaces for cost rate tables and their collection on a resource in
 * a Project automation server, with each call forwarded by the runtime to the COM object.
 * CostRateTables hands out CostRateTable items by VARIANT key or through foreach. Each table
 * points back to its Resource and exposes its PayRates. Every member in this file is read-only.
 */
#pragma warning disable 1591

namespace MSProject
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    /// <summary>
    /// Interface CostRateTable 
    /// </summary>
    [DefaultMember("Index"), Guid("000C0C56-0000-0000-C000-000000000046"), TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual))), ComImport]
    public interface CostRateTable
    {
        /// <summary>
        /// Index is both DispId 0 and the DefaultMember, so evaluating a table late-bound yields
        /// its integer index rather than its Name.
        /// </summary>
        [DispId(0)]
        int Index
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1)]
        string Name
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// PayRates comes back as a typed interface, so no cast from IDispatch is needed.
        /// </summary>
        [DispId(2)]
        PayRates PayRates
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(65523)]
        Resource Parent
        {
            [return: MarshalAs(UnmanagedType.Interface)]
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
    }

    /// <summary>
    /// Interface CostRateTables 
    /// Supports IEnumerable
    /// </summary>
    [Guid("000C0C55-0000-0000-C000-000000000046"), ComImport, TypeLibType(((short)(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)))]
    public interface CostRateTables : System.Collections.IEnumerable
    {
        /// <summary>
        /// This is declared first, so it takes the first vtable slot after IDispatch. The custom
        /// marshaler turns the server's IEnumVARIANT into an IEnumerator for foreach.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4)]
        [TypeLibFunc(((short)(TypeLibFuncFlags.FNonBrowsable)))]
        new System.Collections.IEnumerator GetEnumerator();

        /// <summary>
        /// The default member, DispId 0, is exposed as the C# indexer with a VARIANT key.
        /// </summary>
        [DispId(0)]
        CostRateTable this[[In, MarshalAs(UnmanagedType.Struct)] object Index]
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
        /// Parent is typed as Resource, which matches the Parent of each CostRateTable item.
        /// </summary>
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

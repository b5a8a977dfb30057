/*
 * Declares a dispatch interface of three capture notifications, each passing a short channel,
 * together with delegate types of the same shape for .NET handlers.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Runtime.CompilerServices;
using System.Runtime.Versioning;

namespace S626Lib {
  /// <summary>
  /// This interface is flagged only FDispatchable, not hidden, and each member binds by its DispId,
  /// 1 to 3.
  /// </summary>
  [ComImport]
  [Guid("C8665CFC-4AA3-4FA1-A5AE-FE00B99B2B87")]
  [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
  [TypeLibType(TypeLibTypeFlags.FDispatchable)]
  public interface _DS626Events {
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(1)]
    void DIOEdgeCapture(short Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(2)]
    void OverflowCapture(short Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(3)]
    void IndexCapture(short Chan);
  }

  /// <summary>
  /// ComVisible(false) keeps these delegates out of anything exported to COM; their short Chan
  /// signatures match the interface methods.
  /// </summary>
  [ComVisible(false)]
  public delegate void _DS626Events_DIOEdgeCaptureEventHandler(short Chan);
  [ComVisible(false)]
  public delegate void _DS626Events_IndexCaptureEventHandler(short Chan);
  [ComVisible(false)]
  public delegate void _DS626Events_OverflowCaptureEventHandler(short Chan);
}

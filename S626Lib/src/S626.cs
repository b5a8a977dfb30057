using System.Runtime.InteropServices;

namespace S626Lib {
  /// <summary>
  /// The coclass's own interface: the board's dispatch interface and its events in one type.
  /// </summary>
  [ComImport]
  [Guid("D94A1707-CC69-4F0C-8115-27E638B4D876")]
  [CoClass(typeof(S626Class))]
  public interface S626 : _DS626, _DS626Events_Event {
  }

  /// <summary>
  /// The events of the outgoing interface _DS626Events, as .NET events; the provider connects
  /// them to the control's connection point.
  /// </summary>
  [ComEventInterface(typeof(_DS626Events), typeof(_DS626Events_EventProvider))]
  [ComVisible(false)]
  public interface _DS626Events_Event {
    event _DS626Events_DIOEdgeCaptureEventHandler DIOEdgeCapture;
    event _DS626Events_OverflowCaptureEventHandler OverflowCapture;
    event _DS626Events_IndexCaptureEventHandler IndexCapture;
  }
}

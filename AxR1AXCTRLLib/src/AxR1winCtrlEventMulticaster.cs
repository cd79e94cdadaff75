/*
 * Receives _R1winEvents callbacks and forwards each one, packed into an event object, to the
 * owning AxR1winCtrl, which raises it.
 */
namespace AxR1AXCTRLLib {
  using System.Runtime.InteropServices;
  using R1AXCTRLLib;
  
  
  /// <summary>
  /// With ClassInterfaceType.None, COM sees only the implemented _R1winEvents interface.
  /// </summary>
  [ClassInterface(ClassInterfaceType.None)]
  public class AxR1winCtrlEventMulticaster : _R1winEvents {
    
    private AxR1winCtrl parent;
    
    public AxR1winCtrlEventMulticaster(AxR1winCtrl parent) {
      this.parent = parent;
    }
    
    public virtual void OnReflectionEvent(int v1, string v2) {
      _R1winEvents_OnReflectionEventEvent e = new _R1winEvents_OnReflectionEventEvent(v1, v2);
      // The parent is passed as the sender.
      this.parent.RaiseOnOnReflectionEvent(this.parent, e);
    }
  }
}

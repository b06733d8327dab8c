/*
 * Declares a dual COM interface with a single method, ClearValues, dispatched under ID 3.
 */
using System.Runtime.InteropServices;

namespace WMOTOOLLib {
  [ComImport, Guid("E7F35141-8EC6-11D4-97BC-00104B0749C0")]
  [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
  public interface IWMStackErrorNlsPlaceHolder {
    [DispId(3)]
    void ClearValues();
  }
}

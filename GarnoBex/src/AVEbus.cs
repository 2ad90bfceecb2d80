//
namespace GarnoBex
{
  //
  // The AVEbus side of the library: frmIotDevManager creates one (New AVEbus) beside the
  // DominaPlus class and calls nothing on it, so it has no members.
  public class AVEbus
  {
  }
}   /* End of namespace */

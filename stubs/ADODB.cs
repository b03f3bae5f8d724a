// Stand-in for the ADODB library, which is not to be had here: only the enums that
// 001_Access's Form1 sets, at ADO's own values.
namespace ADODB
{
    public enum CommandTypeEnum { adCmdUnknown = 8 }
    public enum CursorLocationEnum { adUseClient = 3 }
    public enum CursorTypeEnum { adOpenStatic = 3 }
    public enum LockTypeEnum { adLockOptimistic = 3 }
    public enum ConnectModeEnum { adModeUnknown = 0 }
}

#pragma warning disable 1591

namespace AxXtremeSuiteControls {
    
    
    /// <summary>
    ///_DTaskPanelEvents_ItemRButtonDownEventHandler delegate
    ///</summary>
    public delegate void _DTaskPanelEvents_ItemRButtonDownEventHandler(object sender, _DTaskPanelEvents_ItemRButtonDownEvent e);
    /// <summary>
    ///_DTaskPanelEvents_KeyDownEventHandler delegate
    ///</summary>
    public delegate void _DTaskPanelEvents_KeyDownEventHandler(object sender, _DTaskPanelEvents_KeyDownEvent e);
    /// <summary>
    ///_DTaskPanelEvents_KeyUpEventHandler delegate
    ///</summary>
    public delegate void _DTaskPanelEvents_KeyUpEventHandler(object sender, _DTaskPanelEvents_KeyUpEvent e);
}
#pragma warning restore 1591

// Stand-in for the multimedia control (AxMCI.AxMMControl), a device driver wrapper that cannot be
// had here: it keeps the command and state it is given and plays nothing, so no event is raised.
// The event-argument classes and handler delegates are those that the program names.
namespace AxMCI
{
    using System;
    using System.Windows.Forms;

    /// <summary>
    /// Unlike the library's wrapper, which derives from AxHost, this class derives from Control, so
    /// no ActiveX control stands behind it.
    /// </summary>
    public class AxMMControl : Control
    {
        public string Command { get; set; }
        public AxHost.State OcxState { get; set; }

        public event DmciEvents_DoneEventHandler Done;
        public event DmciEvents_BackClickEventHandler BackClick;
        public event DmciEvents_PrevClickEventHandler PrevClick;
        public event DmciEvents_NextClickEventHandler NextClick;
        public event DmciEvents_PlayClickEventHandler PlayClick;
        public event DmciEvents_PauseClickEventHandler PauseClick;
        public event DmciEvents_StepClickEventHandler StepClick;
        public event DmciEvents_StopClickEventHandler StopClick;
        public event DmciEvents_RecordClickEventHandler RecordClick;
        public event DmciEvents_EjectClickEventHandler EjectClick;
        public event DmciEvents_NextCompletedEventHandler NextCompleted;
        public event DmciEvents_PlayCompletedEventHandler PlayCompleted;
        public event DmciEvents_PauseCompletedEventHandler PauseCompleted;
        public event DmciEvents_BackCompletedEventHandler BackCompleted;
        public event DmciEvents_StepCompletedEventHandler StepCompleted;
        public event DmciEvents_StopCompletedEventHandler StopCompleted;
        public event DmciEvents_RecordCompletedEventHandler RecordCompleted;
        public event DmciEvents_EjectCompletedEventHandler EjectCompleted;
        public event DmciEvents_PrevCompletedEventHandler PrevCompleted;
        public event DmciEvents_OLEStartDragEventHandler OLEStartDrag;
        public event DmciEvents_OLEGiveFeedbackEventHandler OLEGiveFeedback;
        public event DmciEvents_OLESetDataEventHandler OLESetData;
        public event DmciEvents_OLECompleteDragEventHandler OLECompleteDrag;
        public event DmciEvents_OLEDragOverEventHandler OLEDragOver;
        public event DmciEvents_OLEDragDropEventHandler OLEDragDrop;
        public event EventHandler PrevGotFocus;
        public event EventHandler PrevLostFocus;
        public event EventHandler NextGotFocus;
        public event EventHandler NextLostFocus;
        public event EventHandler PlayGotFocus;
        public event EventHandler PlayLostFocus;
        public event EventHandler PauseGotFocus;
        public event EventHandler PauseLostFocus;
        public event EventHandler BackGotFocus;
        public event EventHandler BackLostFocus;
        public event EventHandler StepGotFocus;
        public event EventHandler StepLostFocus;
        public event EventHandler StopLostFocus;
        public event EventHandler StopGotFocus;
        public event EventHandler RecordGotFocus;
        public event EventHandler RecordLostFocus;
        public event EventHandler EjectGotFocus;
        public event EventHandler EjectLostFocus;
        public event EventHandler StatusUpdate;
    }

    public class DmciEvents_DoneEvent
    {
        public int notifyCode;
        public DmciEvents_DoneEvent(int notifyCode) { this.notifyCode = notifyCode; }
    }

    /// <summary>
    /// The library's click-event arguments carry a Cancel value that a handler sets to stop the
    /// button's default action; this and the other click classes here carry no field.
    /// </summary>
    public class DmciEvents_BackClickEvent { }

    public class DmciEvents_PrevClickEvent { }

    public class DmciEvents_NextClickEvent { }

    public class DmciEvents_PlayClickEvent { }

    public class DmciEvents_PauseClickEvent { }

    public class DmciEvents_StepClickEvent { }

    public class DmciEvents_StopClickEvent { }

    public class DmciEvents_RecordClickEvent { }

    public class DmciEvents_EjectClickEvent { }

    /// <summary>
    /// In the library the completed-event arguments carry the error code of the finished command;
    /// these classes are empty.
    /// </summary>
    public class DmciEvents_NextCompletedEvent { }

    public class DmciEvents_PlayCompletedEvent { }

    public class DmciEvents_PauseCompletedEvent { }

    public class DmciEvents_BackCompletedEvent { }

    public class DmciEvents_StepCompletedEvent { }

    public class DmciEvents_StopCompletedEvent { }

    public class DmciEvents_RecordCompletedEvent { }

    public class DmciEvents_EjectCompletedEvent { }

    public class DmciEvents_PrevCompletedEvent { }

    /// <summary>
    /// The library's OLE drag-and-drop arguments carry the drag data and effects, some also the
    /// mouse state; these classes are empty.
    /// </summary>
    public class DmciEvents_OLEStartDragEvent { }

    public class DmciEvents_OLEGiveFeedbackEvent { }

    public class DmciEvents_OLESetDataEvent { }

    public class DmciEvents_OLECompleteDragEvent { }

    public class DmciEvents_OLEDragOverEvent { }

    public class DmciEvents_OLEDragDropEvent { }

    public delegate void DmciEvents_DoneEventHandler(object sender, DmciEvents_DoneEvent e);
    public delegate void DmciEvents_BackClickEventHandler(object sender, DmciEvents_BackClickEvent e);
    public delegate void DmciEvents_PrevClickEventHandler(object sender, DmciEvents_PrevClickEvent e);
    public delegate void DmciEvents_NextClickEventHandler(object sender, DmciEvents_NextClickEvent e);
    public delegate void DmciEvents_PlayClickEventHandler(object sender, DmciEvents_PlayClickEvent e);
    public delegate void DmciEvents_PauseClickEventHandler(object sender, DmciEvents_PauseClickEvent e);
    public delegate void DmciEvents_StepClickEventHandler(object sender, DmciEvents_StepClickEvent e);
    public delegate void DmciEvents_StopClickEventHandler(object sender, DmciEvents_StopClickEvent e);
    public delegate void DmciEvents_RecordClickEventHandler(object sender, DmciEvents_RecordClickEvent e);
    public delegate void DmciEvents_EjectClickEventHandler(object sender, DmciEvents_EjectClickEvent e);
    public delegate void DmciEvents_NextCompletedEventHandler(object sender, DmciEvents_NextCompletedEvent e);
    public delegate void DmciEvents_PlayCompletedEventHandler(object sender, DmciEvents_PlayCompletedEvent e);
    public delegate void DmciEvents_PauseCompletedEventHandler(object sender, DmciEvents_PauseCompletedEvent e);
    public delegate void DmciEvents_BackCompletedEventHandler(object sender, DmciEvents_BackCompletedEvent e);
    public delegate void DmciEvents_StepCompletedEventHandler(object sender, DmciEvents_StepCompletedEvent e);
    public delegate void DmciEvents_StopCompletedEventHandler(object sender, DmciEvents_StopCompletedEvent e);
    public delegate void DmciEvents_RecordCompletedEventHandler(object sender, DmciEvents_RecordCompletedEvent e);
    public delegate void DmciEvents_EjectCompletedEventHandler(object sender, DmciEvents_EjectCompletedEvent e);
    public delegate void DmciEvents_PrevCompletedEventHandler(object sender, DmciEvents_PrevCompletedEvent e);
    public delegate void DmciEvents_OLEStartDragEventHandler(object sender, DmciEvents_OLEStartDragEvent e);
    public delegate void DmciEvents_OLEGiveFeedbackEventHandler(object sender, DmciEvents_OLEGiveFeedbackEvent e);
    public delegate void DmciEvents_OLESetDataEventHandler(object sender, DmciEvents_OLESetDataEvent e);
    public delegate void DmciEvents_OLECompleteDragEventHandler(object sender, DmciEvents_OLECompleteDragEvent e);
    public delegate void DmciEvents_OLEDragOverEventHandler(object sender, DmciEvents_OLEDragOverEvent e);
    public delegate void DmciEvents_OLEDragDropEventHandler(object sender, DmciEvents_OLEDragDropEvent e);
}

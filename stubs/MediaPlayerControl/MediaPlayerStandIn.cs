// A stand-in for the Windows Media Player ActiveX control (a device and renderer, not rebuilt), written from
// BabyMonitor's callers (AxMediaPlayer). The stand-in AxHost creates it by its CLSID where there is no ActiveX.
// It keeps the properties it is given, plays nothing and decodes no video: it shows the file's name. Play, Pause,
// Stop and FileName change its states and raise PlayStateChange and OpenStateChange to the advised _MediaPlayerEvents sinks.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Windows.Forms;
using MediaPlayer;

namespace MediaPlayerControl
{
    [Guid("22d6f312-b0f6-11d0-94ab-0080c74c7e95")]
    internal class MediaPlayerStandIn : Label, IMediaPlayer2, IConnectionPointContainer, IConnectionPoint
    {
        // This stand-in's own numbers for OpenState: no caller names an open state.
        private const int OpenStateClosed = 0;
        private const int OpenStateOpen = 1;

        private readonly Dictionary<int, _MediaPlayerEvents> sinks = new Dictionary<int, _MediaPlayerEvents>();
        private int lastCookie;
        private string fileName = "";

        public MediaPlayerStandIn()
        {
            BackColor = Color.Black;
            ForeColor = Color.White;
            TextAlign = ContentAlignment.MiddleCenter;
        }

        // Setting a file stops what played and opens the file (OpenStateChange); the control shows its name.
        public string FileName
        {
            get { return fileName; }
            set
            {
                SetPlayState(MPPlayStateConstants.mpStopped);
                fileName = value ?? "";
                Text = Path.GetFileName(fileName);
                int oldState = OpenState;
                OpenState = fileName.Length == 0 ? OpenStateClosed : OpenStateOpen;
                if (SendOpenStateChangeEvents)
                    foreach (_MediaPlayerEvents sink in sinks.Values.ToArray()) sink.OpenStateChange(oldState, OpenState);
            }
        }

        public void Open(string bstrFileName)
        {
            FileName = bstrFileName;
        }

        /// <summary>
        /// Only PlayState changes and PlayStateChange is raised here. Nothing is rendered, unlike
        /// the Windows Media Player control, which plays the open file.
        /// </summary>
        public void Play()
        {
            SetPlayState(MPPlayStateConstants.mpPlaying);
        }

        public void Pause()
        {
            SetPlayState(MPPlayStateConstants.mpPaused);
        }

        public void Stop()
        {
            SetPlayState(MPPlayStateConstants.mpStopped);
        }

        private void SetPlayState(MPPlayStateConstants state)
        {
            MPPlayStateConstants oldState = PlayState;
            if (oldState == state) return;
            PlayState = state;
            if (SendPlayStateChangeEvents)
                foreach (_MediaPlayerEvents sink in sinks.Values.ToArray()) sink.PlayStateChange((int)oldState, (int)state);
        }

        public MPPlayStateConstants PlayState { get; private set; }
        public int OpenState { get; private set; }
        public bool SendPlayStateChangeEvents { get; set; } = true;
        public bool SendOpenStateChangeEvents { get; set; } = true;

        // The connection point for _MediaPlayerEvents: the only one this control has.
        void IConnectionPointContainer.FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            if (riid != typeof(_MediaPlayerEvents).GUID)
                throw new COMException("No connection point for " + riid, unchecked((int)0x80040200));
            ppCP = this;
        }

        void IConnectionPoint.GetConnectionInterface(out Guid pIID)
        {
            pIID = typeof(_MediaPlayerEvents).GUID;
        }

        void IConnectionPoint.GetConnectionPointContainer(out IConnectionPointContainer ppCPC)
        {
            ppCPC = this;
        }

        void IConnectionPoint.Advise(object pUnkSink, out int pdwCookie)
        {
            pdwCookie = ++lastCookie;
            sinks.Add(pdwCookie, (_MediaPlayerEvents)pUnkSink);
        }

        void IConnectionPoint.Unadvise(int dwCookie)
        {
            sinks.Remove(dwCookie);
        }

        /// <summary>
        /// Both enumerations throw NotImplementedException here. A COM connection point container
        /// normally returns an enumerator over its connection points and advised connections.
        /// </summary>
        void IConnectionPointContainer.EnumConnectionPoints(out IEnumConnectionPoints ppEnum) { throw new NotImplementedException(); }
        void IConnectionPoint.EnumConnections(out IEnumConnections ppEnum) { throw new NotImplementedException(); }

        // The other properties are kept as given; what a decoder would report stays at its default.
        // Enabled and AutoSize are the Control's own.
        public double CurrentPosition { get; set; }
        /// <summary>
        /// Duration and the other get-only properties below stay at their defaults (0, false or
        /// null) whatever file is open. The real control reports them from the opened media, such
        /// as its length and image size.
        /// </summary>
        public double Duration { get; }
        public int ImageSourceWidth { get; }
        public int ImageSourceHeight { get; }
        public int MarkerCount { get; }
        public bool CanScan { get; }
        public bool CanSeek { get; }
        public bool CanSeekToMarkers { get; }
        public int CurrentMarker { get; set; }
        public string SourceLink { get; }
        public DateTime CreationDate { get; }
        public string ErrorCorrection { get; }
        public int Bandwidth { get; }
        public int SourceProtocol { get; }
        public int ReceivedPackets { get; }
        public int RecoveredPackets { get; }
        public int LostPackets { get; }
        public int ReceptionQuality { get; }
        public int BufferingCount { get; }
        public bool IsBroadcast { get; }
        public int BufferingProgress { get; }
        public string ChannelName { get; }
        public string ChannelDescription { get; }
        public string ChannelURL { get; }
        public string ContactAddress { get; }
        public string ContactPhone { get; }
        public string ContactEmail { get; }
        public double BufferingTime { get; set; }
        public bool AutoStart { get; set; }
        public bool AutoRewind { get; set; }
        public double Rate { get; set; } = 1;
        public bool SendKeyboardEvents { get; set; }
        public bool SendMouseClickEvents { get; set; }
        public bool SendMouseMoveEvents { get; set; }
        public int PlayCount { get; set; }
        public bool ClickToPlay { get; set; }
        public bool AllowScan { get; set; }
        public bool EnableContextMenu { get; set; }
        public int CursorType { get; set; }
        public int CodecCount { get; }
        public bool AllowChangeDisplaySize { get; set; }
        public bool IsDurationValid { get; }
        public bool SendWarningEvents { get; set; }
        public bool SendErrorEvents { get; set; }
        public MPDisplaySizeConstants DisplaySize { get; set; }
        public bool InvokeURLs { get; set; }
        public string BaseURL { get; set; }
        public string DefaultFrame { get; set; }
        public bool HasError { get; }
        public string ErrorDescription { get; }
        public int ErrorCode { get; }
        public bool AnimationAtStart { get; set; }
        public bool TransparentAtStart { get; set; }
        public int Volume { get; set; }
        public int Balance { get; set; }
        public MPReadyStateConstants ReadyState { get; }
        public double SelectionStart { get; set; }
        public double SelectionEnd { get; set; }
        public bool ShowDisplay { get; set; }
        public bool ShowControls { get; set; }
        public bool ShowPositionControls { get; set; }
        public bool ShowTracker { get; set; }
        public bool EnablePositionControls { get; set; }
        public bool EnableTracker { get; set; }
        public uint DisplayForeColor { get; set; }
        public uint DisplayBackColor { get; set; }
        public MPDisplayModeConstants DisplayMode { get; set; }
        public bool VideoBorder3D { get; set; }
        public int VideoBorderWidth { get; set; }
        public uint VideoBorderColor { get; set; }
        public bool ShowGotoBar { get; set; }
        public bool ShowStatusBar { get; set; }
        public bool ShowCaptioning { get; set; }
        public bool ShowAudioControls { get; set; }
        public string CaptioningID { get; set; }
        public bool Mute { get; set; }
        public bool CanPreview { get; }
        public bool PreviewMode { get; set; }
        public bool HasMultipleItems { get; }
        public int Language { get; set; }
        public int AudioStream { get; set; }
        public string SAMIStyle { get; set; }
        public string SAMILang { get; set; }
        public string SAMIFileName { get; set; }
        public int StreamCount { get; }
        public string ClientId { get; }
        public int ConnectionSpeed { get; }
        public bool EnableFullScreenControls { get; set; }
        public object ActiveMovie { get; }
        public object NSPlay { get; }
        public bool WindowlessVideo { get; set; }
        public IMediaPlayerDvd DVD { get; }
        public int EntryCount { get; }

        // Methods that no caller in BabyMonitor uses.
        public double GetMarkerTime(int MarkerNum) { throw new NotImplementedException(); }
        public string GetMarkerName(int MarkerNum) { throw new NotImplementedException(); }
        /// <summary>
        /// AboutBox throws here, unlike the real control, which shows its about dialog.
        /// </summary>
        public void AboutBox() { throw new NotImplementedException(); }
        public bool GetCodecInstalled(int CodecNum) { throw new NotImplementedException(); }
        public string GetCodecDescription(int CodecNum) { throw new NotImplementedException(); }
        public string GetCodecURL(int CodecNum) { throw new NotImplementedException(); }
        public string GetMoreInfoURL(MPMoreInfoType MoreInfoType) { throw new NotImplementedException(); }
        public string GetMediaInfoString(MPMediaInfoType MediaInfoType) { throw new NotImplementedException(); }
        public void Cancel() { throw new NotImplementedException(); }
        public bool IsSoundCardEnabled() { throw new NotImplementedException(); }
        public void Next() { throw new NotImplementedException(); }
        public void Previous() { throw new NotImplementedException(); }
        public void StreamSelect(int StreamNum) { throw new NotImplementedException(); }
        /// <summary>
        /// FastForward, FastReverse and the other playback and stream methods in this list throw
        /// NotImplementedException here. The real control performs them on the open media.
        /// </summary>
        public void FastForward() { throw new NotImplementedException(); }
        public void FastReverse() { throw new NotImplementedException(); }
        public string GetStreamName(int StreamNum) { throw new NotImplementedException(); }
        public int GetStreamGroup(int StreamNum) { throw new NotImplementedException(); }
        public bool GetStreamSelected(int StreamNum) { throw new NotImplementedException(); }
        public string GetMediaParameter(int EntryNum, string bstrParameterName) { throw new NotImplementedException(); }
        public string GetMediaParameterName(int EntryNum, int Index) { throw new NotImplementedException(); }
        public int GetCurrentEntry() { throw new NotImplementedException(); }
        public void SetCurrentEntry(int EntryNumber) { throw new NotImplementedException(); }
        public void ShowDialog(MPShowDialogConstants mpDialogIndex) { throw new NotImplementedException(); }
    }
}

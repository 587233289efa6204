/*
 * Exposes capture, overlay, picture-in-picture, network streaming, screen capture and TV tuner
 * operations of a hosted ActiveX control as members of a Windows Forms AxHost wrapper. Every
 * method follows one pattern. It checks the ocx field, and if that is null it throws
 * AxHost.InvalidActiveXStateException carrying its own name and the MethodInvoke kind. Otherwise
 * it passes its arguments unchanged, in the same order, to the member of the same name on ocx and
 * returns that member's result. Nothing is validated, converted or cached here, so ranges, indexes
 * and failure results are decided by the control; the methods only read ocx and never assign it.
 */
namespace AxVideoCapture6AX
{
    using System.Windows.Forms;


    public partial class AxSymeTixVideoCapture6 : AxHost
    {

        /// <summary>
        /// Returns the count of WMV_Custom_Video_Codecs.
        /// </summary>
        public virtual int WMV_Custom_Video_Codecs_GetCount()
        {
            // This null test is the only guard the wrapper has. When it fails, the caller gets
            // InvalidActiveXStateException instead of a NullReferenceException, and the method
            // name passed in lets the message say which member was called.
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Codecs_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The count is fetched from the control on every call and never stored, so each call
            // reflects whatever the control reports at that moment.
            return this.ocx.WMV_Custom_Video_Codecs_GetCount();
        }

        /// <summary>
        /// Returns the item of WMV_Custom_Video_Codecs by index.
        /// </summary>
        public virtual string WMV_Custom_Video_Codecs_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMV_Custom_Video_Codecs_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The index goes to the control without a bounds check against
            // WMV_Custom_Video_Codecs_GetCount. What an out-of-range value produces is up to the
            // control; the wrapper adds no exception of its own.
            return this.ocx.WMV_Custom_Video_Codecs_GetItem(index);
        }

        /// <summary>
        /// Returns the count of WMV_Internal_Profiles.
        /// </summary>
        public virtual int WMV_Internal_Profiles_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMV_Internal_Profiles_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // As with the other count methods here, the value is returned as received. A zero
            // result simply means a loop over GetItem would run no iterations.
            return this.ocx.WMV_Internal_Profiles_GetCount();
        }

        /// <summary>
        /// Returns the item of WMV_Internal_Profiles by index.
        /// </summary>
        public virtual string WMV_Internal_Profiles_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMV_Internal_Profiles_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The index is forwarded as is. Negative or too-large values are not rejected in this
            // method.
            return this.ocx.WMV_Internal_Profiles_GetItem(index);
        }

        /// <summary>
        /// Returns the count of WMV_V8_Profiles.
        /// </summary>
        public virtual int WMV_V8_Profiles_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMV_V8_Profiles_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The name and description getters below take an index that is meant to lie in the
            // same range this count describes. The wrapper does not enforce that relation.
            return this.ocx.WMV_V8_Profiles_GetCount();
        }

        /// <summary>
        /// Get the description of the profile by index.
        /// </summary>
        public virtual string WMV_V8_Profiles_GetDescription(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMV_V8_Profiles_GetDescription", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This shares its index meaning with WMV_V8_Profiles_GetName. Reading both with the
            // same index yields the two strings for one profile, but each value comes from a
            // separate call to the control.
            return this.ocx.WMV_V8_Profiles_GetDescription(index);
        }

        /// <summary>
        /// Get the name of the profile by index.
        /// </summary>
        public virtual string WMV_V8_Profiles_GetName(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WMV_V8_Profiles_GetName", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The string is returned unchanged; a null or empty result is passed through without
            // substitution.
            return this.ocx.WMV_V8_Profiles_GetName(index);
        }

        /// <summary>
        /// Retrieves number of the processed frames and the time as days, hours, minutes, seconds and milliseconds.
        /// </summary>
        public virtual void Get_FramesCountAndTime(ref int frames, ref int d, ref int h, ref int m, ref int s, ref int ms)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Get_FramesCountAndTime", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The parameters are ref, not out, so C# requires the caller to assign all six
            // variables before the call, for example all set to 0. Their values are sent to the
            // control, and whatever the control writes back replaces them. The six results come
            // from one call, so frames and the time parts belong to a single reading.
            this.ocx.Get_FramesCountAndTime(ref frames, ref d, ref h, ref m, ref s, ref ms);
        }

        /// <summary>
        /// Update motion detection.
        /// </summary>
        public virtual void MotionDetection_Update()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MotionDetection_Update", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The method returns nothing, so the caller gets no signal here about whether the
            // update took effect.
            this.ocx.MotionDetection_Update();
        }

        /// <summary>
        /// Returns the x position of cursor.
        /// </summary>
        public virtual int Mouse_GetCursorPositionX()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Mouse_GetCursorPositionX", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // X and Y come from two separate calls to the control, not one snapshot. A pair read
            // back to back may therefore not describe the same instant.
            return this.ocx.Mouse_GetCursorPositionX();
        }

        /// <summary>
        /// Returns the y position of cursor.
        /// </summary>
        public virtual int Mouse_GetCursorPositionY()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Mouse_GetCursorPositionY", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Pair this with Mouse_GetCursorPositionX; see the note there about the two reads
            // being separate.
            return this.ocx.Mouse_GetCursorPositionY();
        }

        /// <summary>
        /// screenHandle is typed uint, so a handle the caller holds as IntPtr or int must be
        /// converted before the call. Width and height are passed through without any check for
        /// zero or negative values.
        /// </summary>
        public virtual void MultiScreen_AddScreen(uint screenHandle, int width, int height)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MultiScreen_AddScreen", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MultiScreen_AddScreen(screenHandle, width, height);
        }

        /// <summary>
        /// Clearing is delegated entirely to the control; there is no local list of screens here to
        /// reset.
        /// </summary>
        public virtual void MultiScreen_Clear()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MultiScreen_Clear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MultiScreen_Clear();
        }

        /// <summary>
        /// The three flags are independent and forwarded as given. The wrapper does not check that
        /// iD names a screen the control knows about.
        /// </summary>
        public virtual void MultiScreen_SetParameters(int iD, bool stretch, bool flipHorizontal, bool flipVertical)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MultiScreen_SetParameters", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MultiScreen_SetParameters(iD, stretch, flipHorizontal, flipVertical);
        }

        /// <summary>
        /// Only the size is sent; flip and stretch settings go through MultiScreen_SetParameters
        /// instead.
        /// </summary>
        public virtual void MultiScreen_UpdateSize(int iD, int width, int height)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("MultiScreen_UpdateSize", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.MultiScreen_UpdateSize(iD, width, height);
        }

        /// <summary>
        /// iP and mask travel as strings and are not parsed or validated here. The bool result is
        /// the control's own, and the wrapper does not throw on false, so a caller that cares must
        /// test it. blocked is the same flag that Network_Streaming_Access_GetCount and DeleteItem
        /// take.
        /// </summary>
        public virtual bool Network_Streaming_Access_AddItem(string iP, string mask, bool blocked)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Network_Streaming_Access_AddItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Network_Streaming_Access_AddItem(iP, mask, blocked);
        }

        /// <summary>
        /// Both index and blocked are forwarded together. The wrapper does not check index against
        /// Network_Streaming_Access_GetCount for the same blocked value.
        /// </summary>
        public virtual bool Network_Streaming_Access_DeleteItem(int index, bool blocked)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Network_Streaming_Access_DeleteItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.Network_Streaming_Access_DeleteItem(index, blocked);
        }

        /// <summary>
        /// Returns the count of the white/black list entries.
        /// </summary>
        public virtual int Network_Streaming_Access_GetCount(bool blocked)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Network_Streaming_Access_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The count is returned per value of blocked, so the two lists are counted by two
            // separate calls.
            return this.ocx.Network_Streaming_Access_GetCount(blocked);
        }

        /// <summary>
        /// Returns the count of the streaming clients.
        /// </summary>
        public virtual int Network_Streaming_Clients_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Network_Streaming_Clients_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Like the other counts, this value is read live from the control each time and not
            // remembered.
            return this.ocx.Network_Streaming_Clients_GetCount();
        }

        /// <summary>
        /// All three outputs are ref, so each must be definitely assigned before the call; null is
        /// acceptable to the compiler for the two strings. After the call they hold whatever the
        /// control wrote, with index passed through unchecked.
        /// </summary>
        public virtual void Network_Streaming_Clients_GetInfo(int index, ref int port, ref string networkAddress, ref string dNSName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Network_Streaming_Clients_GetInfo", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Network_Streaming_Clients_GetInfo(index, ref port, ref networkAddress, ref dNSName);
        }

        /// <summary>
        /// The bool result is handed back untouched; false does not raise an exception here.
        /// </summary>
        public virtual bool OSD_Destroy()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OSD_Destroy", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.OSD_Destroy();
        }

        /// <summary>
        /// Any failure shows up only in the returned bool, since the wrapper adds nothing beyond
        /// the null check.
        /// </summary>
        public virtual bool OSD_Init()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OSD_Init", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            return this.ocx.OSD_Init();
        }

        /// <summary>
        /// Apply all changes.
        /// </summary>
        public virtual bool OSD_Layers_Apply(int iD)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OSD_Layers_Apply", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // iD is the same layer identifier that OSD_Layers_Create and the drawing methods take.
            // This call forwards it without checking that such a layer exists.
            return this.ocx.OSD_Layers_Apply(iD);
        }

        public virtual void OSD_Layers_Clear()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OSD_Layers_Clear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The method has no return value, so nothing here reports how many layers were
            // removed.
            this.ocx.OSD_Layers_Clear();
        }

        public virtual bool OSD_Layers_Create(int iD, int left_, int top_, int width_, int height_)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OSD_Layers_Create", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The rectangle values are forwarded in left, top, width, height order. Because all
            // five arguments are int, swapping two of them still compiles, and only the control's
            // behaviour would reveal the mistake.
            return this.ocx.OSD_Layers_Create(iD, left_, top_, width_, height_);
        }

        public virtual bool OSD_Layers_Delete(int iD)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OSD_Layers_Delete", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Returns the control's success flag for deleting the layer named by iD, without any
            // local bookkeeping.
            return this.ocx.OSD_Layers_Delete(iD);
        }

        /// <summary>
        /// Draw an image from file.
        /// </summary>
        public virtual bool OSD_Layers_Draw_ImageFromFile(int iD, string filename, int left_, int top_)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OSD_Layers_Draw_ImageFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // filename is passed as a string path. The wrapper does not check that the file
            // exists; a missing file surfaces only through the control's return value or
            // behaviour.
            return this.ocx.OSD_Layers_Draw_ImageFromFile(iD, filename, left_, top_);
        }

        /// <summary>
        /// Draw an image from file.
        /// </summary>
        public virtual bool OSD_Layers_Draw_ImageFromFileEx(int iD, string filename, int srcLeft, int srcTop, int srcWidth, int srcHeight, int destLeft, int destTop, int destWidth, int destHeight)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OSD_Layers_Draw_ImageFromFileEx", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Ten arguments are forwarded positionally: the layer iD, the file, a source rectangle
            // and then a destination rectangle. All the rectangle values are int, so a source and
            // destination swap compiles silently.
            return this.ocx.OSD_Layers_Draw_ImageFromFileEx(iD, filename, srcLeft, srcTop, srcWidth, srcHeight, destLeft, destTop, destWidth, destHeight);
        }

        /// <summary>
        /// Draw an image from file with transparent key color.
        /// </summary>
        public virtual bool OSD_Layers_Draw_ImageFromFile_Trans(int iD, string filename, int left_, int top_, uint colorKey)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OSD_Layers_Draw_ImageFromFile_Trans", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // colorKey is typed uint and handed over unchanged. The wrapper applies no colour
            // conversion from a System.Drawing type.
            return this.ocx.OSD_Layers_Draw_ImageFromFile_Trans(iD, filename, left_, top_, colorKey);
        }

        /// <summary>
        /// Draw an image from file with transparent key color.
        /// </summary>
        public virtual bool OSD_Layers_Draw_ImageFromFile_TransEx(int iD, string filename, int srcLeft, int srcTop, int srcWidth, int srcHeight, int destLeft, int destTop, int destWidth, int destHeight, uint colorKey)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OSD_Layers_Draw_ImageFromFile_TransEx", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This takes the same source and destination arguments as
            // OSD_Layers_Draw_ImageFromFileEx, followed by colorKey in last position.
            return this.ocx.OSD_Layers_Draw_ImageFromFile_TransEx(iD, filename, srcLeft, srcTop, srcWidth, srcHeight, destLeft, destTop, destWidth, destHeight, colorKey);
        }

        public virtual bool OSD_Layers_Draw_Text(int iD, int left_, int top_, string text, string fontName, int fontSize, bool fontBold, bool fontItalic, bool fontUnderline, bool fontStrikeOut, uint fontColor, byte fontColorAlpha)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OSD_Layers_Draw_Text", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // fontColorAlpha is a byte, so the type itself limits it to 0 through 255. The four
            // style flags are adjacent bools, so their order must match the declaration, because a
            // swap would still compile.
            return this.ocx.OSD_Layers_Draw_Text(iD, left_, top_, text, fontName, fontSize, fontBold, fontItalic, fontUnderline, fontStrikeOut, fontColor, fontColorAlpha);
        }

        /// <summary>
        /// Returns the bitmap handle of the layer.
        /// </summary>
        public virtual bool OSD_Layers_GetHBitmap(int iD, out uint hBmp)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OSD_Layers_GetHBitmap", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // hBmp is an out parameter, so the control's member supplies its value. If the null
            // check throws, the exception propagates before the caller could read hBmp.
            return this.ocx.OSD_Layers_GetHBitmap(iD, out hBmp);
        }

        /// <summary>
        /// Returns the bitmap handle of the layer.
        /// </summary>
        public virtual bool OSD_Layers_GetHBitmapI(int iD, out int hBmp)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OSD_Layers_GetHBitmapI", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This is the same operation as OSD_Layers_GetHBitmap but delivers the handle as a
            // signed int. Pick the variant that matches the type the caller stores.
            return this.ocx.OSD_Layers_GetHBitmapI(iD, out hBmp);
        }

        public virtual bool OSD_Layers_SetTransparency(int iD, int param2)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OSD_Layers_SetTransparency", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // param2 is forwarded unchanged. No range is imposed on it here.
            return this.ocx.OSD_Layers_SetTransparency(iD, param2);
        }

        /// <summary>
        /// Change the output filename on the fly.
        /// </summary>
        public virtual bool OutputFilename_ChangeOnTheFly(string filename)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("OutputFilename_ChangeOnTheFly", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // filename goes straight to the control; success is reported only through the returned
            // bool.
            return this.ocx.OutputFilename_ChangeOnTheFly(filename);
        }

        public virtual void Pause()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Pause", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The method returns nothing. Any state change lives in the control, and Resume below
            // is the matching call in this wrapper.
            this.ocx.Pause();
        }

        /// <summary>
        /// Add 'Video Capture Device' as a source.
        /// Returns True on success, otherwise False.
        /// </summary>
        public virtual bool PIP_Sources_Add_VideoCaptureDevice(string deviceName, string format, bool useBestFormat, double frameRate, string input, int left_, int top_, int width_, int height_)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Sources_Add_VideoCaptureDevice", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Nine arguments are forwarded positionally, including frameRate as a double and
            // useBestFormat as a bool. format and input are plain strings that are not checked
            // here.
            return this.ocx.PIP_Sources_Add_VideoCaptureDevice(deviceName, format, useBestFormat, frameRate, input, left_, top_, width_, height_);
        }

        /// <summary>
        /// Clear PIP sources.
        /// </summary>
        public virtual void PIP_Sources_Clear()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Sources_Clear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The method has no result, so the caller cannot tell from this call how many sources
            // were removed.
            this.ocx.PIP_Sources_Clear();
        }

        public virtual bool PIP_Sources_Delete(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Sources_Delete", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // index goes to the control as given. The result is the control's success flag.
            return this.ocx.PIP_Sources_Delete(index);
        }

        public virtual bool PIP_Sources_Device_GetCrossbar(string deviceName)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Sources_Device_GetCrossbar", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Only this method takes a device name. PIP_Sources_Device_GetCrossbar_GetCount and
            // GetItem take none, so nothing in this wrapper passes a device to them.
            return this.ocx.PIP_Sources_Device_GetCrossbar(deviceName);
        }

        /// <summary>
        /// Return count of crossbar items.
        /// </summary>
        public virtual int PIP_Sources_Device_GetCrossbar_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Sources_Device_GetCrossbar_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The count is read fresh on each call, with no caching.
            return this.ocx.PIP_Sources_Device_GetCrossbar_GetCount();
        }

        /// <summary>
        /// Returns name of the specified crossbar item.
        /// </summary>
        public virtual string PIP_Sources_Device_GetCrossbar_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Sources_Device_GetCrossbar_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // index is forwarded without a bounds check against
            // PIP_Sources_Device_GetCrossbar_GetCount.
            return this.ocx.PIP_Sources_Device_GetCrossbar_GetItem(index);
        }
        
        /// <summary>
        /// Changes position and size of particular source.
        /// Returns True on success, otherwise False.
        /// </summary>
        public virtual bool PIP_Sources_SetSourcePosition(int index, int left_, int top_, int width_, int height_)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Sources_SetSourcePosition", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // index picks the source; the four int values follow in left, top, width, height
            // order.
            return this.ocx.PIP_Sources_SetSourcePosition(index, left_, top_, width_, height_);
        }

        public virtual void PIP_Background_Color_Set(uint color)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Background_Color_Set", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // color is a uint handed over as is; no conversion from a managed colour type happens
            // here.
            this.ocx.PIP_Background_Color_Set(color);
        }

        /// <summary>
        /// Set PIP background image from file.
        /// </summary>
        public virtual void PIP_Background_Image_Set(string filename)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Background_Image_Set", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // filename is passed through. A bad path is not detected in this method, and it
            // returns nothing.
            this.ocx.PIP_Background_Image_Set(filename);
        }

        /// <summary>
        /// Clear PIP background image.
        /// </summary>
        public virtual void PIP_Background_Image_Clear()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Background_Image_Clear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The clear is fully delegated; no local image reference exists here to release.
            this.ocx.PIP_Background_Image_Clear();
        }

        public virtual void PIP_CustomOutputSize_Set(int width_, int height_)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_CustomOutputSize_Set", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Width and height are forwarded without validation. PIP_CustomOutputSize_Clear is the
            // call that removes the setting again.
            this.ocx.PIP_CustomOutputSize_Set(width_, height_);
        }

        /// <summary>
        /// Clear custom output size.
        /// </summary>
        public virtual void PIP_CustomOutputSize_Clear()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_CustomOutputSize_Clear", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This takes no arguments and returns nothing, so success cannot be observed from this
            // call.
            this.ocx.PIP_CustomOutputSize_Clear();
        }

        /// <summary>
        /// Add IP camera as a source.
        /// Returns True on success, otherwise False.
        /// </summary>
        public virtual bool PIP_Sources_Add_IPCamera(int outLeft, int outTop, int outWidth, int outHeight)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Sources_Add_IPCamera", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Only the output rectangle is passed. The wrapper supplies no camera address.
            return this.ocx.PIP_Sources_Add_IPCamera(outLeft, outTop, outWidth, outHeight);
        }

        public virtual bool PIP_Sources_Add_ScreenSource(int outLeft, int outTop, int outWidth, int outHeight)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Sources_Add_ScreenSource", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This mirrors PIP_Sources_Add_IPCamera's rectangle arguments and returns the
            // control's success flag.
            return this.ocx.PIP_Sources_Add_ScreenSource(outLeft, outTop, outWidth, outHeight);
        }

        /// <summary>
        /// Update screen source parameters.
        /// </summary>
        public virtual bool PIP_Sources_ScreenSource_Update(int index, int left_, int top_, bool grabMouseCursor)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Sources_ScreenSource_Update", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // index, position and grabMouseCursor are forwarded together in one call, with no
            // check on index.
            return this.ocx.PIP_Sources_ScreenSource_Update(index, left_, top_, grabMouseCursor);
        }

        public virtual bool PIP_Sources_SetSourceSettings(int index, int transparency, bool flipX, bool flipY)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PIP_Sources_SetSourceSettings", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // transparency is an int passed through with no range applied here. flipX and flipY
            // are independent flags.
            return this.ocx.PIP_Sources_SetSourceSettings(index, transparency, flipX, flipY);
        }

        public virtual void RefreshLists(bool devices, bool codecs, bool filters)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("RefreshLists", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Each flag is forwarded as given, so passing false for all three still calls the
            // control.
            this.ocx.RefreshLists(devices, codecs, filters);
        }

        public virtual void Resume()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Resume", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This has no return value; it is the counterpart of Pause in this wrapper.
            this.ocx.Resume();
        }

        /// <summary>
        /// Update Screen Capture parameters on the fly.
        /// </summary>
        public virtual void Screen_Capture_UpdateParameters(int left_, int top_, bool captureMouseCursor)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Screen_Capture_UpdateParameters", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Position and the cursor flag are sent in one call. There is no result to confirm the
            // change.
            this.ocx.Screen_Capture_UpdateParameters(left_, top_, captureMouseCursor);
        }

        public virtual void Screen_Update()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Screen_Update", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This forwards a parameterless call and returns nothing.
            this.ocx.Screen_Update();
        }

        public virtual void SetLicenseKey(string licenseKey)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("SetLicenseKey", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // licenseKey is passed straight to the control. This wrapper neither stores nor checks
            // it.
            this.ocx.SetLicenseKey(licenseKey);
        }
        
        public virtual void Special_Filters_Fill()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Special_Filters_Fill", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This returns nothing. The wrapper keeps no copy of what the control fills.
            this.ocx.Special_Filters_Fill();
        }

        /// <summary>
        /// Returns the count of avaliable special filters.
        /// </summary>
        public virtual int Special_Filters_GetCount(VideoCapture6AX.SymeTixSpecFilterType filterType)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Special_Filters_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // filterType is an enum from the VideoCapture6AX namespace, forwarded without
            // conversion, so each filter type is counted by its own call.
            return this.ocx.Special_Filters_GetCount(filterType);
        }

        /// <summary>
        /// Returns the item of special filters.
        /// </summary>
        public virtual string Special_Filters_GetItem(VideoCapture6AX.SymeTixSpecFilterType filterType, int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Special_Filters_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // filterType and index are forwarded together. index is not checked against
            // Special_Filters_GetCount for the same filterType.
            return this.ocx.Special_Filters_GetItem(filterType, index);
        }

        public virtual void Start()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Start", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Start, Stop and Test each forward a parameterless void call. Any error apart from
            // the null ocx case comes from the control itself.
            this.ocx.Start();
        }

        public virtual void Stop()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Stop", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This has no return value. Stopping is left entirely to the control.
            this.ocx.Stop();
        }

        public virtual void Test()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Test", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Like Start and Stop, the call carries no arguments and reports no result here.
            this.ocx.Test();
        }

        public virtual void TVTuner_Apply()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TVTuner_Apply", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This returns nothing, so whether the tuner settings were applied is not reported
            // through this call.
            this.ocx.TVTuner_Apply();
        }

        /// <summary>
        /// Returns the count of countries.
        /// </summary>
        public virtual int TVTuner_Countries_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TVTuner_Countries_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The value comes straight from the control on each call.
            return this.ocx.TVTuner_Countries_GetCount();
        }

        /// <summary>
        /// Returns the name of country in index position of TVTuner_Countries.
        /// </summary>
        public virtual string TVTuner_Countries_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TVTuner_Countries_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // index is passed without a bounds check against TVTuner_Countries_GetCount.
            return this.ocx.TVTuner_Countries_GetItem(index);
        }

        /// <summary>
        /// Returns preferred TVTuner format for country.
        /// </summary>
        public virtual string TVTuner_Countries_GetPreferredFormatForCountry(string country)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TVTuner_Countries_GetPreferredFormatForCountry", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // country is a string passed as given. The wrapper does not require it to be one of
            // the names returned by TVTuner_Countries_GetItem.
            return this.ocx.TVTuner_Countries_GetPreferredFormatForCountry(country);
        }

        public virtual int TVTuner_Devices_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TVTuner_Devices_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The tuner device count is read live from the control, like the other counts here.
            return this.ocx.TVTuner_Devices_GetCount();
        }

        public virtual string TVTuner_Devices_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TVTuner_Devices_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // index is forwarded unchecked, and the returned name is passed back unchanged.
            return this.ocx.TVTuner_Devices_GetItem(index);
        }

        public virtual int TVTuner_Modes_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TVTuner_Modes_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The mode count is returned exactly as the control reports it.
            return this.ocx.TVTuner_Modes_GetCount();
        }

        public virtual string TVTuner_Modes_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TVTuner_Modes_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // index goes to the control without validation against TVTuner_Modes_GetCount.
            return this.ocx.TVTuner_Modes_GetItem(index);
        }

        public virtual void TVTuner_Read()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TVTuner_Read", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This has no result. Whatever is read stays in the control and is not copied into
            // this wrapper.
            this.ocx.TVTuner_Read();
        }

        public virtual void TVTuner_TuneChannels_Start()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TVTuner_TuneChannels_Start", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // Starting the channel tuning returns nothing here. TVTuner_TuneChannels_Stop is the
            // paired call.
            this.ocx.TVTuner_TuneChannels_Start();
        }

        public virtual void TVTuner_TuneChannels_Stop()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TVTuner_TuneChannels_Stop", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // This forwards the stop request with no arguments and no result.
            this.ocx.TVTuner_TuneChannels_Stop();
        }

        /// <summary>
        /// Returns the count of avaliable standards.
        /// </summary>
        public virtual int TVTuner_TVFormats_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TVTuner_TVFormats_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The standards count is read from the control on each call.
            return this.ocx.TVTuner_TVFormats_GetCount();
        }

        /// <summary>
        /// Returns the item of TVTuner_TVFormats.
        /// </summary>
        public virtual string TVTuner_TVFormats_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("TVTuner_TVFormats_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // index is passed straight through; an out-of-range value is not caught by the
            // wrapper.
            return this.ocx.TVTuner_TVFormats_GetItem(index);
        }

        /// <summary>
        /// Returns the count of avaliable capture devices.
        /// </summary>
        public virtual int Video_CaptureDevices_GetCount()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevices_GetCount", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The device count is fetched live and not stored, so each call reflects what the
            // control reports at that moment.
            return this.ocx.Video_CaptureDevices_GetCount();
        }

        /// <summary>
        /// Returns the item of Video_CaptureDevices.
        /// </summary>
        public virtual string Video_CaptureDevices_GetItem(int index)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Video_CaptureDevices_GetItem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // index is forwarded without a bounds check against Video_CaptureDevices_GetCount, and
            // the name string is returned unchanged.
            return this.ocx.Video_CaptureDevices_GetItem(index);
        }
    }
}

// STAND-IN for the native video-capture ActiveX control (CLSID 022a3fe7-...), which does not
// exist on this machine. It answers ISymeTixVideoCapture6 generically through a RealProxy: a
// property set is stored and a get returns it (the type's default when unset); a method
// X_Set...(keys, value) is read back by X_Get...(keys); each call is written to standard output
// as one line. X_GetCount/X_GetItem (X_GetName) lists come from VideoCaptureEngine.txt here.
// Start/Stop/Pause/Resume set Status and fire OnStart/OnStop through its connection point;
// Start in a device mode whose Video_CaptureDevice is not listed fires OnError instead.
// Frame_Save writes a blank image, TVTuner_TuneChannels_Start reports the listed channels (in
// FM Radio mode the listed stations within the FM tuning range), Network_Streaming_URL is built
// from this machine's name and the port set. No media is produced.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Runtime.Remoting;
using System.Runtime.Remoting.Messaging;
using System.Runtime.Remoting.Proxies;
using VideoCapture6AX;

namespace AxVideoCapture6AX
{
    [Guid("022a3fe7-9026-4a5c-9af6-9e977cc87278")]
    internal sealed class VideoCaptureEngine : RealProxy, IRemotingTypeInfo, IConnectionPointContainer, IConnectionPoint
    {
        private static Dictionary<string, List<string>> lists;
        private readonly Dictionary<string, object> values = new Dictionary<string, object>();
        private readonly Dictionary<int, ISymeTixVideoCapture6Events> sinks = new Dictionary<int, ISymeTixVideoCapture6Events>();
        private int nextCookie = 1;

        public VideoCaptureEngine()
            : base(typeof(ISymeTixVideoCapture6))
        {
        }

        public string TypeName { get; set; }

        public bool CanCastTo(Type fromType, object o)
        {
            return fromType.IsAssignableFrom(typeof(ISymeTixVideoCapture6)) || fromType.IsInstanceOfType(this);
        }

        public override IMessage Invoke(IMessage msg)
        {
            IMethodCallMessage call = (IMethodCallMessage)msg;
            MethodInfo method = (MethodInfo)call.MethodBase;
            object[] args = call.Args;
            try
            {
                object result = method.DeclaringType == typeof(ISymeTixVideoCapture6)
                    ? Dispatch(method, args)
                    : method.Invoke(this, args);
                return new ReturnMessage(result, args, args.Length, call.LogicalCallContext, call);
            }
            catch (TargetInvocationException ex)
            {
                return new ReturnMessage(ex.InnerException, call);
            }
            catch (Exception ex)
            {
                return new ReturnMessage(ex, call);
            }
        }

        private object Dispatch(MethodInfo method, object[] args)
        {
            string name = method.Name;
            if (name.StartsWith("set_"))
            {
                Console.WriteLine("{0} = {1}", name.Substring(4), Show(args[0]));
                values[name.Substring(4)] = args[0];
                return null;
            }
            if (name.StartsWith("get_"))
            {
                object value = Get(name.Substring(4), method.ReturnType);
                if (name == "get_Network_Streaming_URL")
                {
                    value = "http://" + Environment.MachineName + ":" + Get("Network_Streaming_Network_Port", typeof(int)) + "/";
                }
                return value;
            }
            Console.WriteLine("{0}({1})", name, string.Join(", ", args.Select(Show)));
            ParameterInfo[] parameters = method.GetParameters();
            for (int i = 0; i < parameters.Length; i++)
            {
                if (parameters[i].IsOut)
                {
                    args[i] = Default(parameters[i].ParameterType.GetElementType());
                }
            }
            switch (name)
            {
                case "Start":
                    SymeTixMode mode = (SymeTixMode)Get("Mode", typeof(SymeTixMode));
                    string device = (string)Get("Video_CaptureDevice", typeof(string));
                    bool deviceMode = mode == SymeTixMode.vfmVideoPreview || mode == SymeTixMode.vfmVideoCapture || mode == SymeTixMode.vfmLivePreview || mode == SymeTixMode.vfmCaptureOnly;
                    if (deviceMode && !List("Video_CaptureDevices").Contains(device))
                    {
                        Fire(sink => sink.OnError("Video capture device not found: " + device));
                        return null;
                    }
                    values["Status"] = SymeTixStatus.VFStatus_Capturing;
                    Fire(sink => sink.OnStart());
                    return null;
                case "Stop":
                    values["Status"] = SymeTixStatus.VFStatus_Stopped;
                    Fire(sink => sink.OnStop());
                    return null;
                case "Pause":
                    values["Status"] = SymeTixStatus.VFStatus_Paused;
                    return null;
                case "Resume":
                    values["Status"] = SymeTixStatus.VFStatus_Capturing;
                    return null;
                case "Frame_Save":
                    SaveBlankFrame((string)args[0], (SymeTixImageFormat)args[1]);
                    return null;
                case "TVTuner_TuneChannels_Start":
                    List<string> channels = List("TVTuner_Channels");
                    if ((string)Get("TVTuner_Mode", typeof(string)) == "FM Radio")
                    {
                        // An FM scan finds the listed stations between its start and stop
                        // frequencies, each as channel -1.
                        int start = (int)Get("TVTuner_FM_Tuning_StartFrequency", typeof(int));
                        int stop = (int)Get("TVTuner_FM_Tuning_StopFrequency", typeof(int));
                        channels = (from station in List("TVTuner_FM_Stations")
                                    let frequency = int.Parse(station.Split(';')[0])
                                    where frequency >= start && frequency <= stop
                                    select "-1;" + station).ToList();
                    }
                    for (int i = 0; i < channels.Count; i++)
                    {
                        string[] parts = channels[i].Split(';');
                        int progress = (i + 1) * 100 / channels.Count;
                        Fire(sink => sink.OnTVTunerTuneChannels(parts[2] == "1", int.Parse(parts[0]), int.Parse(parts[1]), progress));
                    }
                    return null;
            }
            if (name.EndsWith("_GetCount"))
            {
                return ListFor(name.Substring(0, name.Length - 9), args, args.Length).Count;
            }
            if (name.EndsWith("_GetItem") || name.EndsWith("_GetName"))
            {
                List<string> list = ListFor(name.Substring(0, name.Length - 8), args, args.Length - 1);
                int index = (int)args[args.Length - 1];
                return index >= 0 && index < list.Count ? list[index] : string.Empty;
            }
            int set = name.IndexOf("_Set", StringComparison.Ordinal);
            if (set >= 0 && args.Length > 0)
            {
                values[Key(name.Substring(0, set) + "_Get" + name.Substring(set + 4), args, args.Length - 1)] = args[args.Length - 1];
            }
            object stored;
            if (method.ReturnType == typeof(void))
            {
                return null;
            }
            if (method.ReturnType == typeof(bool))
            {
                return true;
            }
            return values.TryGetValue(Key(name, args, args.Length), out stored) ? stored : Default(method.ReturnType);
        }

        private object Get(string name, Type type)
        {
            object value;
            return values.TryGetValue(name, out value) ? value : Default(type);
        }

        private static object Default(Type type)
        {
            if (type == typeof(string))
            {
                return string.Empty;
            }
            return type.IsValueType ? Activator.CreateInstance(type) : null;
        }

        private static string Key(string name, object[] args, int count)
        {
            return name + "(" + string.Join(", ", args.Take(count).Select(Show)) + ")";
        }

        private static string Show(object value)
        {
            return value is string ? "\"" + value + "\"" : Convert.ToString(value);
        }

        private static List<string> ListFor(string name, object[] args, int keyCount)
        {
            if (keyCount > 0 && Lists().ContainsKey(name + " " + args[0]))
            {
                return List(name + " " + args[0]);
            }
            return List(name);
        }

        private static List<string> List(string name)
        {
            List<string> list;
            return Lists().TryGetValue(name, out list) ? list : new List<string>();
        }

        private static Dictionary<string, List<string>> Lists()
        {
            if (lists == null)
            {
                Dictionary<string, List<string>> read = new Dictionary<string, List<string>>();
                List<string> current = null;
                using (Stream stream = typeof(VideoCaptureEngine).Assembly.GetManifestResourceStream("VideoCaptureEngine.txt"))
                using (StreamReader reader = new StreamReader(stream))
                {
                    string line;
                    while ((line = reader.ReadLine()) != null)
                    {
                        line = line.Trim();
                        if (line.Length == 0 || line.StartsWith("#"))
                        {
                            continue;
                        }
                        if (line.StartsWith("[") && line.EndsWith("]"))
                        {
                            current = new List<string>();
                            read[line.Substring(1, line.Length - 2)] = current;
                        }
                        else if (current != null)
                        {
                            current.Add(line);
                        }
                    }
                }
                lists = read;
            }
            return lists;
        }

        private static void SaveBlankFrame(string filename, SymeTixImageFormat format)
        {
            ImageFormat imageFormat;
            switch (format)
            {
                case SymeTixImageFormat.VFImage_BMPFormat: imageFormat = ImageFormat.Bmp; break;
                case SymeTixImageFormat.VFImage_GIFFormat: imageFormat = ImageFormat.Gif; break;
                case SymeTixImageFormat.VFImage_PNGFormat: imageFormat = ImageFormat.Png; break;
                case SymeTixImageFormat.VFImage_TIFFFormat: imageFormat = ImageFormat.Tiff; break;
                default: imageFormat = ImageFormat.Jpeg; break;
            }
            using (Bitmap frame = new Bitmap(320, 240))
            {
                using (Graphics graphics = Graphics.FromImage(frame))
                {
                    graphics.Clear(Color.Black);
                }
                using (FileStream file = File.Create(filename))
                {
                    frame.Save(file, imageFormat);
                }
            }
        }

        private void Fire(Action<ISymeTixVideoCapture6Events> raise)
        {
            foreach (ISymeTixVideoCapture6Events sink in sinks.Values.ToList())
            {
                raise(sink);
            }
        }

        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum)
        {
            throw new NotImplementedException();
        }

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            // An event interface other than the control's own gives a null connection point here
            // without any error, whereas a COM connection point container fails that call with
            // CONNECT_E_NOCONNECTION, which .NET raises as a COMException.
            ppCP = riid == typeof(ISymeTixVideoCapture6Events).GUID ? this : null;
        }

        public void GetConnectionInterface(out Guid pIID)
        {
            pIID = typeof(ISymeTixVideoCapture6Events).GUID;
        }

        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC)
        {
            ppCPC = this;
        }

        public void Advise(object pUnkSink, out int pdwCookie)
        {
            pdwCookie = nextCookie++;
            sinks[pdwCookie] = (ISymeTixVideoCapture6Events)pUnkSink;
        }

        public void Unadvise(int dwCookie)
        {
            sinks.Remove(dwCookie);
        }

        public void EnumConnections(out IEnumConnections ppEnum)
        {
            throw new NotImplementedException();
        }
    }
}

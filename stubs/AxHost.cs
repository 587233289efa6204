// STAND-IN for System.Windows.Forms.AxHost, the ActiveX host of Windows Forms. Mono's AxHost
// throws (no ActiveX, no COM), so this one is compiled into the wrapper assembly in its place.
// It holds only what the wrapper uses. When its window is created it creates the control the
// way COM would: it finds the loaded class whose Guid equals the clsid, then calls
// AttachInterfaces and CreateSink; DetachSink runs when the window goes.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Runtime.Remoting.Proxies;
using ComTypes = System.Runtime.InteropServices.ComTypes;

namespace System.Windows.Forms
{
    public class AxHost : Control, ISupportInitialize
    {
        private readonly Guid clsid;
        private object instance;

        protected AxHost(string clsid)
        {
            this.clsid = new Guid(clsid);
        }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }

        protected override void OnHandleCreated(EventArgs e)
        {
            base.OnHandleCreated(e);
            if (instance == null)
            {
                instance = CreateInstance(clsid);
                AttachInterfaces();
                CreateSink();
            }
        }

        protected override void OnHandleDestroyed(EventArgs e)
        {
            if (instance != null && !RecreatingHandle)
            {
                DetachSink();
                instance = null;
            }
            base.OnHandleDestroyed(e);
        }

        private static object CreateInstance(Guid clsid)
        {
            foreach (Assembly assembly in AppDomain.CurrentDomain.GetAssemblies())
            {
                Type[] types;
                try { types = assembly.GetTypes(); }
                catch (ReflectionTypeLoadException ex) { types = ex.Types; }
                foreach (Type type in types)
                {
                    if (type != null && type.IsClass && !type.IsAbstract && type.IsDefined(typeof(GuidAttribute), false) && type.GUID == clsid)
                    {
                        object created = Activator.CreateInstance(type, true);
                        RealProxy proxy = created as RealProxy;
                        return proxy != null ? proxy.GetTransparentProxy() : created;
                    }
                }
            }
            throw new COMException("Class not registered: {" + clsid + "}");
        }

        public new virtual bool Enabled
        {
            get { return base.Enabled; }
            set { base.Enabled = value; }
        }

        protected bool PropsValid()
        {
            return instance != null;
        }

        protected static Color GetColorFromOleColor(uint color)
        {
            return ColorTranslator.FromOle((int)color);
        }

        protected static uint GetOleColorFromColor(Color color)
        {
            return (uint)ColorTranslator.ToOle(color);
        }

        public object GetOcx()
        {
            return instance;
        }

        protected virtual void AttachInterfaces()
        {
        }

        protected virtual void CreateSink()
        {
        }

        protected virtual void DetachSink()
        {
        }

        [AttributeUsage(AttributeTargets.Class, Inherited = false)]
        public sealed class ClsidAttribute : Attribute
        {
            /// <summary>
            /// The clsid argument is dropped in this stub, unlike Windows Forms, whose attribute
            /// keeps the string and returns it from its Value property.
            /// </summary>
            public ClsidAttribute(string clsid)
            {
            }
        }

        public enum ActiveXInvokeKind
        {
            MethodInvoke,
            PropertyGet,
            PropertySet
        }

        public class InvalidActiveXStateException : Exception
        {
            private readonly string name;
            private readonly ActiveXInvokeKind kind;

            public InvalidActiveXStateException(string name, ActiveXInvokeKind kind)
            {
                this.name = name;
                this.kind = kind;
            }

            public override string ToString()
            {
                switch (kind)
                {
                    case ActiveXInvokeKind.MethodInvoke: return "Calling method " + name + " on an ActiveX control that is not created yet.";
                    case ActiveXInvokeKind.PropertyGet: return "Reading property " + name + " of an ActiveX control that is not created yet.";
                    default: return "Setting property " + name + " of an ActiveX control that is not created yet.";
                }
            }

            public override string Message
            {
                get { return ToString(); }
            }
        }

        public class ConnectionPointCookie
        {
            private ComTypes.IConnectionPoint connectionPoint;
            private int cookie;

            public ConnectionPointCookie(object source, object sink, Type eventInterface)
            {
                ComTypes.IConnectionPointContainer container = source as ComTypes.IConnectionPointContainer;
                if (container == null)
                {
                    throw new InvalidCastException("The source is not a connection point container.");
                }
                Guid iid = eventInterface.GUID;
                container.FindConnectionPoint(ref iid, out connectionPoint);
                if (connectionPoint == null)
                {
                    throw new ArgumentException("The source has no connection point for " + eventInterface.Name + ".");
                }
                connectionPoint.Advise(sink, out cookie);
            }

            public void Disconnect()
            {
                if (connectionPoint != null)
                {
                    connectionPoint.Unadvise(cookie);
                    connectionPoint = null;
                }
            }
        }
    }
}

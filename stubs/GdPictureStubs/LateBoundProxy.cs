// Stand-in for COM's late binding: the wrappers cast their OCX to the full COM interfaces
// (_Imaging, _GdViewer), while a stand-in control holds only the members the program calls. This
// proxy casts to any interface and forwards each call by name to the stand-in control, copying
// ref arguments back. A member the stand-in lacks fails with an exception that names it.
namespace AxGdPicturePro5
{
    using System;
    using System.Reflection;
    using System.Runtime.Remoting;
    using System.Runtime.Remoting.Messaging;
    using System.Runtime.Remoting.Proxies;

    internal sealed class LateBoundProxy : RealProxy, IRemotingTypeInfo
    {
        private readonly object target;

        private LateBoundProxy(object target)
            : base(typeof(MarshalByRefObject))
        {
            this.target = target;
        }

        public static object Create(object target)
        {
            return new LateBoundProxy(target).GetTransparentProxy();
        }

        public string TypeName
        {
            get { return target.GetType().FullName; }
            set { }
        }

        public bool CanCastTo(Type fromType, object o)
        {
            return true;
        }

        public override IMessage Invoke(IMessage msg)
        {
            IMethodCallMessage call = (IMethodCallMessage)msg;
            object[] args = call.Args;
            try
            {
                MethodInfo method = target.GetType().GetMethod(call.MethodName, BindingFlags.Public | BindingFlags.Instance);
                if (method == null || method.GetParameters().Length != args.Length)
                {
                    throw new MissingMethodException("The stand-in control " + target.GetType().Name + " has no member " + call.MethodName + " taking " + args.Length + " arguments.");
                }
                ParameterInfo[] parameters = method.GetParameters();
                for (int i = 0; i < args.Length; i++)
                {
                    args[i] = ConvertArgument(args[i], parameters[i].ParameterType);
                }
                object result = method.Invoke(target, args);
                Type returnType = ((MethodInfo)call.MethodBase).ReturnType;
                return new ReturnMessage(ConvertArgument(result, returnType), args, args.Length, call.LogicalCallContext, call);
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

        /// <summary>
        /// The interface and the stand-in may name a value's type differently (an enum against
        /// its number, a ref parameter's element type).
        /// </summary>
        private static object ConvertArgument(object value, Type type)
        {
            if (type.IsByRef)
            {
                type = type.GetElementType();
            }
            if (value == null || type == typeof(void) || type.IsInstanceOfType(value))
            {
                return value;
            }
            if (type.IsEnum)
            {
                return Enum.ToObject(type, Convert.ChangeType(value, Enum.GetUnderlyingType(type)));
            }
            return Convert.ChangeType(value, type);
        }
    }
}

// Stand-in for System.Runtime.Loader.AssemblyLoadContext under Mono, whose mscorlib has no such type (the NuGet
// package of that name only forwards to it). Microsoft.Data.SqlClient's managed build (001's net48 output) calls
// these members: one context, the application domain, over AppDomain's own resolve and unload events.
using System.Reflection;

namespace System.Runtime.Loader
{
    public class AssemblyLoadContext
    {
        public static AssemblyLoadContext Default { get; } = new AssemblyLoadContext();

        private Func<AssemblyLoadContext, AssemblyName, Assembly> _resolving;

        protected AssemblyLoadContext()
        {
            AppDomain.CurrentDomain.DomainUnload += (sender, e) => Unloading?.Invoke(this);
            AppDomain.CurrentDomain.AssemblyResolve += (sender, e) =>
            {
                var handlers = _resolving;
                if (handlers == null) return null;
                foreach (Func<AssemblyLoadContext, AssemblyName, Assembly> handler in handlers.GetInvocationList())
                {
                    var assembly = handler(this, new AssemblyName(e.Name));
                    if (assembly != null) return assembly;
                }
                return null;
            };
        }

        public static AssemblyLoadContext GetLoadContext(Assembly assembly) => Default;

        public event Action<AssemblyLoadContext> Unloading;

        public event Func<AssemblyLoadContext, AssemblyName, Assembly> Resolving
        {
            add { _resolving += value; }
            remove { _resolving -= value; }
        }

        public Assembly LoadFromAssemblyPath(string assemblyPath) => Assembly.LoadFrom(assemblyPath);
    }
}

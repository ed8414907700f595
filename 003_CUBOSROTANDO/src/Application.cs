/*
 * Adds a parameterless constructor and an Info property that wraps the executing assembly's
 * metadata, rebuilt on each access.
 */
namespace CUBOS_ROTANDO
{
    public partial class Application
    {
        public Application() : base()
        {
        }

        internal Microsoft.VisualBasic.ApplicationServices.AssemblyInfo Info => new Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(System.Reflection.Assembly.GetExecutingAssembly());
    }
}

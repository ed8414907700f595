using CUBOS_ROTANDO.My;

namespace CUBOS_ROTANDO
{
    public partial class Application
    {
    }
}

namespace CUBOS_ROTANDO
{
    public partial class Application
    {
    }
}

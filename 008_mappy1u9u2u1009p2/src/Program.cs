/*
 * Runs the map window as the application's main form on an STA thread.
 */
namespace mappy1u9u2u1009p2
{
    static class Program
    {
        [System.STAThread]
        static void Main() => System.Windows.Forms.Application.Run(new map1());
    }
}

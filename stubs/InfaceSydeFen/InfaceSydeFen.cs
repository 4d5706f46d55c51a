// Stand-in, not the real runtime: the shipped site was processed with a code-protection tool whose
// runtime unpacks the protected code when Startup is called. These sources are plain, so Startup
// has nothing to unpack and returns at once.
public static class InfaceSydeFen
{
    public static void Startup()
    {
    }
}

// Stand-in for the maker's framework Bridator.Framework.Base.Serv_DefBase: string helpers
// that dsIVA_164.TableAndRowStart.vb imports.
namespace Bridator.Framework.Base.Serv_DefBase
{
    public static class StringExtension
    {
    }
}

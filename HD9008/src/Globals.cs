/*
 * Holds the process-wide language code and the 193-entry text table that every form reads.
 */
namespace HD9008
{
    static class Globals
    {
        public static string Language;
        public static string[] StringaTesto = new string[193];
    }
}

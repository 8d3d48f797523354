/*
 * Only Winter and WinterSummer add the EN308 pass to a proposal, and NORMAL and STANDARD always
 * follow.
 */
namespace CaldeTec
{
    public enum Season
    {
        Winter,
        Summer,
        WinterSummer,
        Both
    }

    public enum CalculationType
    {
        NORMAL,
        EN308,
        STANDARD,
        PROPOSAL
    }
}

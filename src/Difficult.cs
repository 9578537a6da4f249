/*
 * Chart difficulty tiers that SongData maps to display colors.
 */
namespace Bingo
{
    enum Difficult
    {
        Normal,
        Hyper,
        Another,
    }
}

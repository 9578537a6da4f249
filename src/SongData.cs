/*
 * Holds one chart's name, difficulty tier and level, which is split into a major part and separate
 * normal and hard minor parts. The level is folded into one clear-class number, and the tier is
 * turned into a display color.
 */
namespace Bingo
{
    class SongData
    {
        public string Name;
        public Difficult Diff;
        public int MajorLevel;
        public int MinorNormalLevel;
        public int MinorHardLevel;

        public SongData()
        {

            Name = "";
            Diff = Difficult.Normal;
            MajorLevel = 1;
            MinorNormalLevel = 1;
            MinorHardLevel = 1;
        }

        public SongData(string SgName, Difficult SgDiff, int MjLv, int MnNLv, int MnHLv)
        {
            Name = SgName;
            Diff = SgDiff;
            MajorLevel = MjLv;
            MinorNormalLevel = MnNLv;
            MinorHardLevel = MnHLv;
        }

        /// <summary>
        /// この楽曲をクリアしたときの評価クラス数値を返す
        /// </summary>
        /// <param name="IsHard">その楽曲をフォーマットがHardでクリアしたか</param>
        /// <returns>11.0 = 0, 12.5 = 15, 13.4 = 24, 14.3 = 33</returns>
        public int GetThisSongClearLevel(bool IsHard)
        {
            // Each major step counts as ten, so MajorLevel 13 with MinorHardLevel 7 cleared on
            // hard gives (13 - 11) * 10 + 7 = 27. Majors below 11 give negative values.
            return (MajorLevel - 11) * 10 + (IsHard ? MinorHardLevel : MinorNormalLevel);
        }

        public System.Drawing.Color GetDifficultlyColor()
        {
            switch (this.Diff)
            {
                case Difficult.Normal:
                    return System.Drawing.Color.DodgerBlue;
                case Difficult.Hyper:
                    return System.Drawing.Color.Orange;
                case Difficult.Another:
                    return System.Drawing.Color.Red;
                // Reached only by Difficult values outside the three named members, such as a cast
                // integer.
                default:
                    return System.Drawing.Color.Black;
            }
        }

    }
}

/*
 * Builds one in-memory catalogue of SongData records that the rest of the program reads through
 * SongsDataBase.AllSongDatas. The static constructor creates the list and fills it with one Add
 * call per record, so the list's order is exactly the order of the calls below. Each record takes
 * a title, a Difficult value (only Another and Hyper appear here) and three integers. The entries
 * fall into two runs: in the first, every entry passes 11 as the third argument and the fourth
 * argument counts the sections from 1 up to 10. In the second, every entry passes 12, and its
 * fourth and fifth values follow no sorted order.
 */
using System.Collections.Generic;

namespace Bingo
{
    /// <summary>
    /// Declared without an access modifier at namespace level, so the class is internal and visible
    /// only inside its own assembly; it has no instance members and exposes nothing but its static
    /// list.
    /// </summary>
    class SongsDataBase
    {
        /// <summary>
        /// Public, static and not readonly, so any code in the program can add, remove or reorder
        /// entries or replace the whole list, and every other reader sees the change because this
        /// is the only list. Code that reads entries by index depends on the insertion order set up
        /// in the static constructor below.
        /// </summary>
        public static List<SongData> AllSongDatas;

        /// <summary>
        /// As a static constructor, the runtime runs it once, before the first access to
        /// AllSongDatas or any other static member, so readers never find the field unset. If any
        /// call here threw, the type would fail to initialise and each later use of SongsDataBase
        /// would throw TypeInitializationException.
        /// </summary>
        static SongsDataBase()
        {
            // The list must exist before the first Add. No capacity is given; the list grows on
            // its own as entries are appended, and every later call in this constructor appends to
            // this same instance.
            AllSongDatas = new List<SongData>();
            //================================生命有フ版================
            AllSongDatas.Add(new SongData("Rock Da House", Difficult.Another, 11, 1, 1));
            // In this section the fourth argument is 1 for every entry, matching the section's
            // place in the first run. Sections 2 to 10 below follow the same pattern, each using
            // its own number.
            AllSongDatas.Add(new SongData("Destiny Sword", Difficult.Another, 11, 1, 1));
            AllSongDatas.Add(new SongData("Marie Antoinette", Difficult.Another, 11, 1, 1));
            AllSongDatas.Add(new SongData("Love Is Eternity", Difficult.Another, 11, 1, 1));
            AllSongDatas.Add(new SongData("Take It Easy", Difficult.Another, 11, 1, 1));
            // The fifth argument steps from 1 to 3 here. Within every section of the first run it
            // never decreases, for example 1, 1, 1, 1, 1, 3, 4, 4, 5, 5, 7 in this section, so a
            // new entry placed by its fifth value keeps that order.
            AllSongDatas.Add(new SongData("New Castle Legions", Difficult.Another, 11, 1, 3));
            AllSongDatas.Add(new SongData("Believe In Me", Difficult.Another, 11, 1, 4));
            AllSongDatas.Add(new SongData("MIRACLE MEETS", Difficult.Another, 11, 1, 4));
            AllSongDatas.Add(new SongData("Harmony and Lovely", Difficult.Another, 11, 1, 5));
            // Titles are stored exactly as written, including full-width characters such as this
            // wave-like tilde, so any lookup by title must compare against these exact characters
            // and not an ASCII look-alike.
            AllSongDatas.Add(new SongData("CaptivAte～浄化～", Difficult.Another, 11, 1, 5));
            // Hyper entries sit among the Another entries in the same fifth-value order rather
            // than in a group of their own. Most Hyper titles in the first run reappear in the
            // second run as Difficult.Another, so a title alone does not pick out one entry.
            AllSongDatas.Add(new SongData("Fascination MAXX", Difficult.Hyper, 11, 1, 7));

            //================================ICARUS版================
            AllSongDatas.Add(new SongData("牧神笛吹きて", Difficult.Another, 11, 2, 1));
            // This section uses 2 as its fourth argument. Its fifth values start again at 1 and
            // rise to 4, which shows the ordering restarts in each section instead of running
            // across the whole list.
            AllSongDatas.Add(new SongData("Empire State Glory", Difficult.Another, 11, 2, 1));
            AllSongDatas.Add(new SongData("Blind Justice ～Torn souls,Hurt Faiths～", Difficult.Another, 11, 2, 1));
            AllSongDatas.Add(new SongData("D.C.fish", Difficult.Another, 11, 2, 1));
            AllSongDatas.Add(new SongData("Linus", Difficult.Another, 11, 2, 1));
            AllSongDatas.Add(new SongData("仮想空間の旅人たち", Difficult.Another, 11, 2, 2));
            AllSongDatas.Add(new SongData("Synergy For Angels", Difficult.Another, 11, 2, 2));
            AllSongDatas.Add(new SongData("Raison d'etre～交差する宿命～", Difficult.Another, 11, 2, 2));
            AllSongDatas.Add(new SongData("DAWN -THE NEXT ENDEAVOUR-", Difficult.Another, 11, 2, 2));
            AllSongDatas.Add(new SongData("KEY", Difficult.Another, 11, 2, 2));
            AllSongDatas.Add(new SongData("Halfway of promise", Difficult.Another, 11, 2, 2));
            AllSongDatas.Add(new SongData("EXTREME MACH COLLIDER", Difficult.Another, 11, 2, 2));
            AllSongDatas.Add(new SongData("Fractal", Difficult.Another, 11, 2, 3));
            // A Hyper entry with fifth value 3, placed after an Another entry with 3 and before
            // one with 4. The same title returns in the second run as Another with fourth and
            // fifth values of 13.
            AllSongDatas.Add(new SongData("嘆きの樹", Difficult.Hyper, 11, 2, 3));
            AllSongDatas.Add(new SongData("NEW SENSATION -もう、あなたしか見えない-", Difficult.Another, 11, 2, 4));
            AllSongDatas.Add(new SongData("HYPERION", Difficult.Another, 11, 2, 4));
            AllSongDatas.Add(new SongData("reunion", Difficult.Hyper, 11, 2, 4));

            //================================INF版================
            AllSongDatas.Add(new SongData("Lucy", Difficult.Another, 11, 3, 1));
            // Section 3 begins on the line above with a fifth value of 1. Its remaining entries
            // climb from 2 to 7, keeping the never-decreasing order used in every section of the
            // first run.
            AllSongDatas.Add(new SongData("BROKEN EDEN", Difficult.Another, 11, 3, 2));
            AllSongDatas.Add(new SongData("spiral galaxy", Difficult.Another, 11, 3, 2));
            AllSongDatas.Add(new SongData("murmur twins", Difficult.Another, 11, 3, 2));
            AllSongDatas.Add(new SongData("Valgus", Difficult.Another, 11, 3, 3));
            AllSongDatas.Add(new SongData("GOLD RUSH", Difficult.Another, 11, 3, 3));
            AllSongDatas.Add(new SongData("RED ZONE", Difficult.Another, 11, 3, 3));
            AllSongDatas.Add(new SongData("Be quiet", Difficult.Another, 11, 3, 3));
            AllSongDatas.Add(new SongData("R5", Difficult.Another, 11, 3, 3));
            // This Hyper title appears again near the start of the second run as Another, with a
            // third argument of 12 and values 2 and 4. The two are separate records that share
            // only their title.
            AllSongDatas.Add(new SongData("LASER CRUSTER", Difficult.Hyper, 11, 3, 3));
            AllSongDatas.Add(new SongData("Breaking Dawn feat. NO+CHIN, AYANO", Difficult.Another, 11, 3, 4));
            AllSongDatas.Add(new SongData("QUANTUM TELEPORTATION", Difficult.Another, 11, 3, 4));
            AllSongDatas.Add(new SongData("Sakura Reflection", Difficult.Another, 11, 3, 4));
            AllSongDatas.Add(new SongData("Click Again", Difficult.Another, 11, 3, 4));
            AllSongDatas.Add(new SongData("SPACE FIGHT", Difficult.Another, 11, 3, 4));
            AllSongDatas.Add(new SongData("Quick Silver", Difficult.Another, 11, 3, 5));
            AllSongDatas.Add(new SongData("CONCEPTUAL", Difficult.Another, 11, 3, 6));
            // Another Hyper entry in the middle of a section. Its Another counterpart in the
            // second run has fourth and fifth values of 12 and 12, both above the first run's
            // ceiling of 10.
            AllSongDatas.Add(new SongData("MENDES", Difficult.Hyper, 11, 3, 6));
            AllSongDatas.Add(new SongData("rainbow guitar weeps", Difficult.Another, 11, 3, 7));
            AllSongDatas.Add(new SongData("Digitank System", Difficult.Another, 11, 3, 7));

            //================================木蓮版================
            AllSongDatas.Add(new SongData("Anisakis -somatic mutation type \"Forza\"-", Difficult.Another, 11, 4, 3));
            // Section 4 starts at a fifth value of 3 rather than 1. Nothing here requires a
            // section to begin at 1; the values only rise from one entry to the next.
            AllSongDatas.Add(new SongData("合体せよ!ストロングイェーガー!! (Ryu☆ remix)", Difficult.Another, 11, 4, 3));
            AllSongDatas.Add(new SongData("Little Little Princess", Difficult.Another, 11, 4, 3));
            // The backslash before each inner quote makes it a literal double-quote character
            // inside the stored title, so the title holds the quotes themselves and not the
            // backslashes.
            AllSongDatas.Add(new SongData("satellite02071from \"CODED ARMS\"", Difficult.Another, 11, 4, 4));
            AllSongDatas.Add(new SongData("RISLIM-Remix-", Difficult.Another, 11, 4, 4));
            AllSongDatas.Add(new SongData("THE LAST STRIKER", Difficult.Another, 11, 4, 5));
            AllSongDatas.Add(new SongData("Arabian Rave Night", Difficult.Another, 11, 4, 5));
            AllSongDatas.Add(new SongData("the shadow", Difficult.Another, 11, 4, 5));
            AllSongDatas.Add(new SongData("Wonder Bullfighter", Difficult.Another, 11, 4, 5));
            AllSongDatas.Add(new SongData("PARADISE LOST", Difficult.Hyper, 11, 4, 5));
            AllSongDatas.Add(new SongData("Elektrick U-Phoria", Difficult.Another, 11, 4, 6));
            AllSongDatas.Add(new SongData("君のハートにロックオン", Difficult.Another, 11, 4, 6));
            AllSongDatas.Add(new SongData("Elisha", Difficult.Another, 11, 4, 6));
            AllSongDatas.Add(new SongData("KAMAITACHI", Difficult.Another, 11, 4, 6));
            AllSongDatas.Add(new SongData("華蝶風雪", Difficult.Another, 11, 4, 6));
            AllSongDatas.Add(new SongData("Xepher", Difficult.Another, 11, 4, 6));
            // The full-width tilde in this title must also appear in any matching title. The
            // Another entry with the same title in the second run uses the same characters, so an
            // exact string comparison pairs the two.
            AllSongDatas.Add(new SongData("PARANOiA ～HADES～", Difficult.Hyper, 11, 4, 7));
            AllSongDatas.Add(new SongData("GENOCIDE", Difficult.Another, 11, 4, 8));
            // With a fifth value of 10, this entry reaches the highest fifth value used anywhere
            // in the first run. Both the fourth and fifth arguments stay between 1 and 10
            // throughout that run.
            AllSongDatas.Add(new SongData("MENTAL MELTDOWN", Difficult.Another, 11, 4, 10));

            //================================5thStyle================
            AllSongDatas.Add(new SongData("405nm (Ryu☆mix)", Difficult.Another, 11, 5, 3));
            // Section 5 uses 5 as its fourth argument and opens at a fifth value of 3. Like every
            // section, it ends on its highest fifth value, here 10.
            AllSongDatas.Add(new SongData("RESONATE 1794", Difficult.Another, 11, 5, 3));
            AllSongDatas.Add(new SongData("rainbow flyer", Difficult.Another, 11, 5, 3));
            AllSongDatas.Add(new SongData("INORI", Difficult.Another, 11, 5, 4));
            AllSongDatas.Add(new SongData("Aurora", Difficult.Another, 11, 5, 4));
            AllSongDatas.Add(new SongData("quasar", Difficult.Another, 11, 5, 4));
            AllSongDatas.Add(new SongData("xenon", Difficult.Another, 11, 5, 4));
            AllSongDatas.Add(new SongData("Take My Life", Difficult.Another, 11, 5, 5));
            AllSongDatas.Add(new SongData("VANESSA", Difficult.Hyper, 11, 5, 5));
            // This title mixes a full-width digit with escaped quotes. Its Another twin in the
            // second run is written with the same characters, so the Hyper and Another records can
            // be matched by an exact string comparison.
            AllSongDatas.Add(new SongData("ピアノ協奏曲第１番\"蠍火\"", Difficult.Hyper, 11, 5, 5));
            AllSongDatas.Add(new SongData("Lighting Shower", Difficult.Another, 11, 5, 6));
            AllSongDatas.Add(new SongData("Blue Rain", Difficult.Another, 11, 5, 6));
            // Non-ASCII letters with diacritics are kept as part of the title. Sorting or
            // comparing titles by culture rules may therefore place or match this entry
            // differently than a plain ordinal comparison would.
            AllSongDatas.Add(new SongData("Atröpøs", Difficult.Another, 11, 5, 7));
            AllSongDatas.Add(new SongData("Deceive Your Insight", Difficult.Another, 11, 5, 7));
            AllSongDatas.Add(new SongData("ALL MY TURN -このターンに、オレの全てを賭ける-", Difficult.Another, 11, 5, 7));
            AllSongDatas.Add(new SongData("naughty girl@Queen's Palace", Difficult.Another, 11, 5, 8));
            AllSongDatas.Add(new SongData("No.13", Difficult.Another, 11, 5, 8));
            AllSongDatas.Add(new SongData("CHECKING YOU OUT", Difficult.Another, 11, 5, 8));
            AllSongDatas.Add(new SongData("1st Samurai", Difficult.Another, 11, 5, 10));

            //================================太華天笑版================
            AllSongDatas.Add(new SongData("Second Heaven", Difficult.Another, 11, 6, 2));
            // Section 6 opens with two entries at fifth value 2. Its later entries group in long
            // runs of equal fifth values, such as seven entries in a row at 6, and the list keeps
            // their written order within each run.
            AllSongDatas.Add(new SongData("Secret of Love", Difficult.Another, 11, 6, 2));
            AllSongDatas.Add(new SongData("TYPE MARS (G-Style Mix)", Difficult.Another, 11, 6, 4));
            AllSongDatas.Add(new SongData("100% minimoo-G", Difficult.Another, 11, 6, 4));
            AllSongDatas.Add(new SongData("天空脳番長危機十六連打", Difficult.Another, 11, 6, 5));
            AllSongDatas.Add(new SongData("Programmed World", Difficult.Another, 11, 6, 5));
            AllSongDatas.Add(new SongData("CONTRACT", Difficult.Another, 11, 6, 5));
            AllSongDatas.Add(new SongData("Wonder Girl feat. Kanae Asaba", Difficult.Another, 11, 6, 6));
            AllSongDatas.Add(new SongData("Devilz Sacrifice -贖罪の羊-", Difficult.Another, 11, 6, 6));
            AllSongDatas.Add(new SongData("prompt", Difficult.Another, 11, 6, 6));
            AllSongDatas.Add(new SongData("Tropical April", Difficult.Another, 11, 6, 6));
            AllSongDatas.Add(new SongData("Ubertreffen", Difficult.Another, 11, 6, 6));
            AllSongDatas.Add(new SongData("MINT", Difficult.Another, 11, 6, 6));
            AllSongDatas.Add(new SongData("INAZUMA", Difficult.Another, 11, 6, 6));
            AllSongDatas.Add(new SongData("NEMESIS", Difficult.Another, 11, 6, 6));
            AllSongDatas.Add(new SongData("Kung-fu Empire", Difficult.Another, 11, 6, 7));
            // This title ends with a variant letter after the arrow. A record with the same prefix
            // but a different letter appears in the second run, so any match that ignores the
            // final letter would treat the two as the same.
            AllSongDatas.Add(new SongData("Scripted Connection⇒ H mix", Difficult.Another, 11, 6, 7));
            AllSongDatas.Add(new SongData("LA FESTA LA VITA!!", Difficult.Another, 11, 6, 7));
            AllSongDatas.Add(new SongData("DROP", Difficult.Another, 11, 6, 8));
            AllSongDatas.Add(new SongData("Ganymede", Difficult.Another, 11, 6, 8));
            AllSongDatas.Add(new SongData("ラクエン", Difficult.Another, 11, 6, 8));
            AllSongDatas.Add(new SongData("Overload Frontier", Difficult.Another, 11, 6, 9));
            AllSongDatas.Add(new SongData("カジノファイヤーことみちゃん", Difficult.Another, 11, 6, 9));
            AllSongDatas.Add(new SongData("STEEL NEEDLE", Difficult.Another, 11, 6, 9));
            // Closes section 6 at the run's highest fifth value, 10. Any entry added to this
            // section with a lower fifth value would have to go above this line to keep the order.
            AllSongDatas.Add(new SongData("TRANOID", Difficult.Another, 11, 6, 10));

            //================================RESIDENT版================
            AllSongDatas.Add(new SongData("Blame", Difficult.Another, 11, 7, 3));
            // Section 7 starts at fifth value 3, and its entries rise through 4 to 10. It holds
            // the longest stretches of equal fifth values in the first run, at 7 and at 8.
            AllSongDatas.Add(new SongData("ZED", Difficult.Another, 11, 7, 4));
            AllSongDatas.Add(new SongData("Broadbanded", Difficult.Another, 11, 7, 4));
            AllSongDatas.Add(new SongData("AIR RAID FROM THA UNDAGROUND", Difficult.Another, 11, 7, 5));
            AllSongDatas.Add(new SongData("Sun Field", Difficult.Another, 11, 7, 5));
            // The only Hyper entry whose title has no exact Another twin in the second run. A
            // later Another record uses a shorter title without the dash suffix, so matching on
            // exact titles would not link the two.
            AllSongDatas.Add(new SongData("Evans -prototype-", Difficult.Hyper, 11, 7, 5));
            AllSongDatas.Add(new SongData("Never Fade Away", Difficult.Another, 11, 7, 6));
            AllSongDatas.Add(new SongData("Programmed Sun", Difficult.Another, 11, 7, 6));
            AllSongDatas.Add(new SongData("switch", Difficult.Another, 11, 7, 6));
            AllSongDatas.Add(new SongData("2 tribe 4K", Difficult.Another, 11, 7, 6));
            AllSongDatas.Add(new SongData("MAGIC & LOVE", Difficult.Another, 11, 7, 7));
            AllSongDatas.Add(new SongData("龍と少女とデコヒーレンス", Difficult.Another, 11, 7, 7));
            AllSongDatas.Add(new SongData("Light and Cyber...", Difficult.Another, 11, 7, 7));
            AllSongDatas.Add(new SongData("ユミル", Difficult.Another, 11, 7, 7));
            AllSongDatas.Add(new SongData("Snow Goose", Difficult.Another, 11, 7, 7));
            AllSongDatas.Add(new SongData("SHADE", Difficult.Another, 11, 7, 7));
            AllSongDatas.Add(new SongData("Energy Drive", Difficult.Another, 11, 7, 7));
            AllSongDatas.Add(new SongData("GALGALIM", Difficult.Another, 11, 7, 7));
            AllSongDatas.Add(new SongData("rainbow rainbow", Difficult.Another, 11, 7, 7));
            AllSongDatas.Add(new SongData("G2", Difficult.Another, 11, 7, 7));
            AllSongDatas.Add(new SongData("diagram", Difficult.Another, 11, 7, 8));
            AllSongDatas.Add(new SongData("創世ノート", Difficult.Another, 11, 7, 8));
            AllSongDatas.Add(new SongData("VEGA", Difficult.Another, 11, 7, 8));
            AllSongDatas.Add(new SongData("Saturn", Difficult.Another, 11, 7, 8));
            AllSongDatas.Add(new SongData("rumrum triplets", Difficult.Another, 11, 7, 8));
            AllSongDatas.Add(new SongData("Cookie Bouquets", Difficult.Another, 11, 7, 8));
            AllSongDatas.Add(new SongData("Scharfrichter", Difficult.Another, 11, 7, 8));
            AllSongDatas.Add(new SongData("STELLAR WIND", Difficult.Another, 11, 7, 8));
            AllSongDatas.Add(new SongData("Session -Genesis-", Difficult.Another, 11, 7, 8));
            AllSongDatas.Add(new SongData("m1dy Deluxe", Difficult.Another, 11, 7, 8));
            AllSongDatas.Add(new SongData("Funny Shuffle", Difficult.Another, 11, 7, 9));
            AllSongDatas.Add(new SongData("Illegal Function Call", Difficult.Another, 11, 7, 9));
            AllSongDatas.Add(new SongData("Let The Track Flow", Difficult.Another, 11, 7, 9));
            AllSongDatas.Add(new SongData("In The Blackest Den", Difficult.Another, 11, 7, 10));
            AllSongDatas.Add(new SongData("Kailua", Difficult.Another, 11, 7, 10));

            //================================七天王国版================
            AllSongDatas.Add(new SongData("ANDROMEDA", Difficult.Another, 11, 8, 5));
            // Section 8 uses 8 as its fourth argument. Its first entry, on the line above, starts
            // at fifth value 5, and the section climbs to 10 by its last entry.
            AllSongDatas.Add(new SongData("ANTHEM LANDING", Difficult.Another, 11, 8, 7));
            AllSongDatas.Add(new SongData("DESIRE", Difficult.Another, 11, 8, 7));
            AllSongDatas.Add(new SongData("CaptivAte2～覚醒～", Difficult.Another, 11, 8, 7));
            AllSongDatas.Add(new SongData("smile", Difficult.Another, 11, 8, 7));
            AllSongDatas.Add(new SongData("Debtty Daddy", Difficult.Another, 11, 8, 7));
            AllSongDatas.Add(new SongData("Holic", Difficult.Another, 11, 8, 7));
            AllSongDatas.Add(new SongData("TITANS RETURN", Difficult.Another, 11, 8, 8));
            AllSongDatas.Add(new SongData("I'm so Happy", Difficult.Another, 11, 8, 8));
            AllSongDatas.Add(new SongData("ZETA～素数の世界と超越者～", Difficult.Another, 11, 8, 8));
            AllSongDatas.Add(new SongData("Secrets", Difficult.Another, 11, 8, 8));
            AllSongDatas.Add(new SongData("THE DEEP STRIKER", Difficult.Another, 11, 8, 8));
            AllSongDatas.Add(new SongData("The Dirty of Loudness", Difficult.Another, 11, 8, 8));
            AllSongDatas.Add(new SongData("VALLIS-NERIA", Difficult.Another, 11, 8, 9));
            AllSongDatas.Add(new SongData("S!ck", Difficult.Another, 11, 8, 9));
            AllSongDatas.Add(new SongData("FLOWER", Difficult.Another, 11, 8, 9));
            AllSongDatas.Add(new SongData("蛇神", Difficult.Another, 11, 8, 9));
            AllSongDatas.Add(new SongData("THE BLACK KNIGHT", Difficult.Another, 11, 8, 9));
            AllSongDatas.Add(new SongData("stoic", Difficult.Another, 11, 8, 9));
            AllSongDatas.Add(new SongData("Spica", Difficult.Another, 11, 8, 9));
            // A Hyper entry placed among Another entries that share fifth value 9. Its Another
            // twin later carries 13 for both the fourth and fifth values.
            AllSongDatas.Add(new SongData("Almagest", Difficult.Hyper, 11, 8, 9));
            AllSongDatas.Add(new SongData("旅人リラン", Difficult.Another, 11, 8, 10));

            //================================彡react版================
            AllSongDatas.Add(new SongData("FAKE TIME", Difficult.Hyper, 11, 9, 7));
            // Section 9 opens on the line above with a Hyper entry at fifth value 7. That same
            // title returns in the second run as Another with values 9 and 8.
            AllSongDatas.Add(new SongData("Unicorn tail", Difficult.Another, 11, 9, 8));
            AllSongDatas.Add(new SongData("Time to Air", Difficult.Another, 11, 9, 8));
            AllSongDatas.Add(new SongData("in the Sky", Difficult.Another, 11, 9, 8));
            AllSongDatas.Add(new SongData("waxing and wanding", Difficult.Another, 11, 9, 8));
            AllSongDatas.Add(new SongData("Giudecca", Difficult.Another, 11, 9, 8));
            AllSongDatas.Add(new SongData("ALBA -黎明-", Difficult.Another, 11, 9, 9));
            AllSongDatas.Add(new SongData("New Decade IIDX Edition", Difficult.Another, 11, 9, 9));
            AllSongDatas.Add(new SongData("Beastie Starter", Difficult.Another, 11, 9, 9));
            AllSongDatas.Add(new SongData("Castle on the Moon", Difficult.Another, 11, 9, 9));
            AllSongDatas.Add(new SongData("532nm", Difficult.Another, 11, 9, 9));
            AllSongDatas.Add(new SongData("24th Century BOY", Difficult.Another, 11, 9, 9));
            AllSongDatas.Add(new SongData("THE FALLEN", Difficult.Another, 11, 9, 9));
            AllSongDatas.Add(new SongData("bloomin' feeling", Difficult.Another, 11, 9, 9));
            AllSongDatas.Add(new SongData("Do it!! Do it!!", Difficult.Another, 11, 9, 9));
            AllSongDatas.Add(new SongData("tripping contact (teranoid&MC Natsack Remix)", Difficult.Another, 11, 9, 9));
            AllSongDatas.Add(new SongData("Bounce Bounce Bounce", Difficult.Another, 11, 9, 10));
            AllSongDatas.Add(new SongData("Just a Little Smile", Difficult.Another, 11, 9, 10));
            AllSongDatas.Add(new SongData("Pollinosis", Difficult.Another, 11, 9, 10));
            // This section ends with a Hyper entry at fifth value 10. Its Another twin in the
            // second run uses 15 for both the fourth and fifth values, the largest pair in the
            // catalogue.
            AllSongDatas.Add(new SongData("卑弥呼", Difficult.Hyper, 11, 9, 10));

            //================================paradisus版================
            AllSongDatas.Add(new SongData("You'll say \"Now!\"", Difficult.Another, 11, 10, 8));
            // Section 10 is the last in the first run. Its fifth values stay between 8 and 10, so
            // it sits at the top of the range this run uses.
            AllSongDatas.Add(new SongData("examination leave", Difficult.Another, 11, 10, 9));
            AllSongDatas.Add(new SongData("D", Difficult.Another, 11, 10, 9));
            AllSongDatas.Add(new SongData("B4U(BEMANI FOR YOU MIX)", Difficult.Another, 11, 10, 9));
            AllSongDatas.Add(new SongData("BLOCKS", Difficult.Another, 11, 10, 9));
            // This Another entry has the same title and Difficult as a record in the second run;
            // only the third, fourth and fifth arguments differ. Title plus Difficult is therefore
            // not a unique key either.
            AllSongDatas.Add(new SongData("Sense 2007", Difficult.Another, 11, 10, 9));
            AllSongDatas.Add(new SongData("Critical Crystal", Difficult.Another, 11, 10, 10));
            AllSongDatas.Add(new SongData("SABER WING", Difficult.Another, 11, 10, 10));
            AllSongDatas.Add(new SongData("V2", Difficult.Another, 11, 10, 10));
            AllSongDatas.Add(new SongData("four pieces of heaven", Difficult.Another, 11, 10, 10));
            // The last entry that passes 11. Every record added after this one passes 12, so the
            // third argument alone separates the two runs.
            AllSongDatas.Add(new SongData("perditus†paradisus", Difficult.Hyper, 11, 10, 10));


            //===================ここから過去曲===================
            AllSongDatas.Add(new SongData("V",Difficult.Another, 12, 5, 5));
            // From the header above, each entry passes 12 as the third argument. Fourth and fifth
            // values here range from 1 to 15, above the first run's ceiling of 10, and follow no
            // sorted order, so code that needs an order must sort the list instead of relying on
            // list position.
            AllSongDatas.Add(new SongData("Colors<radio edit>",Difficult.Another, 12, 4, 8));
            AllSongDatas.Add(new SongData("A",Difficult.Another, 12, 1, 1));
            AllSongDatas.Add(new SongData("PLEASE DON'T GO",Difficult.Another, 12, 7, 5));
            AllSongDatas.Add(new SongData("桜",Difficult.Another, 12, 3, 6));
            AllSongDatas.Add(new SongData("moon_child",Difficult.Another, 12, 4, 3));
            AllSongDatas.Add(new SongData("one or eight",Difficult.Another, 12, 2, 6));
            // These two records share the title and the values 12, 2 and 4, and differ only in
            // Difficult. Code that looks up a record must also compare Difficult, or it will find
            // whichever of the two comes first.
            AllSongDatas.Add(new SongData("Innocent Walls",Difficult.Hyper, 12, 2, 4));
            AllSongDatas.Add(new SongData("Innocent Walls",Difficult.Another, 12, 2, 4));
            AllSongDatas.Add(new SongData("One More Lovely",Difficult.Another, 12, 12, 8));
            AllSongDatas.Add(new SongData("雪月花",Difficult.Another, 12, 4, 3));
            AllSongDatas.Add(new SongData("AA",Difficult.Another, 12, 6, 7));
            AllSongDatas.Add(new SongData("FAKE TIME",Difficult.Another, 12, 9, 8));
            // This pair shares a title but differs in both Difficult and the fourth argument (3
            // for Hyper, 4 for Another), while both have a fifth value of 1.
            AllSongDatas.Add(new SongData("gigadelic",Difficult.Hyper, 12, 3, 1));
            AllSongDatas.Add(new SongData("gigadelic",Difficult.Another, 12, 4, 1));
            // Written with the same full-width digit and escaped quotes as its Hyper twin in the
            // first run. Its fourth and fifth values are both 12, against 5 and 5 for the Hyper
            // record.
            AllSongDatas.Add(new SongData("ピアノ協奏曲第１番\"蠍火\"",Difficult.Another, 12, 12, 12));
            AllSongDatas.Add(new SongData("rage against usual",Difficult.Another, 12, 6, 11));
            AllSongDatas.Add(new SongData("SCREAM SQUAD",Difficult.Another, 12, 2, 3));
            AllSongDatas.Add(new SongData("Scripted Connection⇒ A mix",Difficult.Another, 12, 6, 7));
            AllSongDatas.Add(new SongData("冥",Difficult.Another, 12, 12, 15));
            AllSongDatas.Add(new SongData("Concertino in Blue",Difficult.Another, 12, 2, 5));
            AllSongDatas.Add(new SongData("カゴノトリ～弐式～",Difficult.Another, 12, 6, 3));
            AllSongDatas.Add(new SongData("嘆きの樹",Difficult.Another, 12, 13, 13));
            AllSongDatas.Add(new SongData("Candy Galy",Difficult.Another, 12, 9, 8));
            // Here the fourth value, 2, is far below the fifth, 13. The two numbers are stored
            // separately and need not be close to each other or follow any fixed ratio.
            AllSongDatas.Add(new SongData("Fascination MAXX",Difficult.Another, 12, 2, 13));
            AllSongDatas.Add(new SongData("FIRE FIRE",Difficult.Another, 12, 5, 5));
            AllSongDatas.Add(new SongData("LASER CRUSTER",Difficult.Another, 12, 2, 4));
            // The second record with this title and Difficult.Another. It passes 12 where the
            // first passes 11, and its fourth value is 8 instead of 10, while both have a fifth
            // value of 9.
            AllSongDatas.Add(new SongData("Sense 2007",Difficult.Another, 12, 8, 9));
            AllSongDatas.Add(new SongData("VANESSA",Difficult.Another, 12, 3, 3));
            AllSongDatas.Add(new SongData("電人、暁に斃れる。",Difficult.Another, 12, 5, 7));
            AllSongDatas.Add(new SongData("ICARUS",Difficult.Another, 12, 1, 6));
            AllSongDatas.Add(new SongData("MENDES",Difficult.Another, 12, 12, 12));
            AllSongDatas.Add(new SongData("oratio",Difficult.Another, 12, 5, 5));
            AllSongDatas.Add(new SongData("PARANOiA ～HADES～",Difficult.Another, 12, 9, 12));
            AllSongDatas.Add(new SongData("Ristaccia",Difficult.Another, 12, 1, 1));
            AllSongDatas.Add(new SongData("TROOPERS",Difficult.Another, 12, 3, 2));
            AllSongDatas.Add(new SongData("少年A",Difficult.Another, 12, 4, 6));
            AllSongDatas.Add(new SongData("3y3s",Difficult.Another, 12, 11, 14));
            AllSongDatas.Add(new SongData("BITTER CHOCOLATE STRIKER",Difficult.Another, 12, 9, 9));
            AllSongDatas.Add(new SongData("Colorful Cookie", Difficult.Another, 12, 9, 9));
            AllSongDatas.Add(new SongData("Go Beyond!!", Difficult.Another, 12, 5, 14));
            AllSongDatas.Add(new SongData("卑弥呼", Difficult.Another, 12, 15, 15));
            AllSongDatas.Add(new SongData("不沈艦CANDY",Difficult.Another, 12, 9, 9));
            AllSongDatas.Add(new SongData("Almagest",Difficult.Another, 12, 13, 13));
            AllSongDatas.Add(new SongData("Bad Maniacs",Difficult.Another, 12, 11, 12));
            AllSongDatas.Add(new SongData("DOMINION",Difficult.Another, 12, 6, 9));
            AllSongDatas.Add(new SongData("eRAseRmOToRpHAntOM",Difficult.Another, 12, 5, 6));
            // This shorter title has no Hyper entry with exactly the same text. The closest
            // first-run title has an extra dash suffix, so an exact comparison does not link them.
            AllSongDatas.Add(new SongData("Evans",Difficult.Another, 12, 7, 7));
            AllSongDatas.Add(new SongData("EXUSIA",Difficult.Another, 12, 12, 11));
            AllSongDatas.Add(new SongData("G59",Difficult.Another, 12, 12, 11));
            AllSongDatas.Add(new SongData("GOLDEN CROSS",Difficult.Another, 12, 8, 8));
            AllSongDatas.Add(new SongData("mosaic",Difficult.Another, 12, 4, 4));
            AllSongDatas.Add(new SongData("quell -the seventh slave-",Difficult.Another, 12, 13, 12));
            AllSongDatas.Add(new SongData("Red. by Full Metal Jacket",Difficult.Another, 12, 8, 11));
            AllSongDatas.Add(new SongData("SOLID STATE SQUAD",Difficult.Another, 12, 4, 6));
            // Like other titles with escaped quotes, this one stores literal quote characters next
            // to full-width text, and a search must include them to match.
            AllSongDatas.Add(new SongData("ワルツ第17番 ト短調\"大犬のワルツ\"",Difficult.Another, 12, 5, 7));
            AllSongDatas.Add(new SongData("ALBIDA",Difficult.Another, 12, 6, 6));
            AllSongDatas.Add(new SongData("Broken", Difficult.Another, 12, 7, 7));
            AllSongDatas.Add(new SongData("Dances with Snow Fairies", Difficult.Another, 12, 10, 10));
            AllSongDatas.Add(new SongData("ELECTRIC MASSIVE DIVER", Difficult.Another, 12, 8, 9));
            AllSongDatas.Add(new SongData("PARADISE LOST", Difficult.Another, 12, 13, 13));
            AllSongDatas.Add(new SongData("perditus†paradisus", Difficult.Another, 12, 15, 14));
            AllSongDatas.Add(new SongData("reunion", Difficult.Another, 12, 9, 12));
            AllSongDatas.Add(new SongData("sakura storm", Difficult.Another, 12, 1, 2));
            AllSongDatas.Add(new SongData("Session 9 -chronicles-",Difficult.Another, 12, 8, 10));
            AllSongDatas.Add(new SongData("SPECIAL SUMMER CAMPAIGN", Difficult.Another, 12, 1, 1));
            AllSongDatas.Add(new SongData("Watch Out Pt.2", Difficult.Another, 12, 8, 11));
            AllSongDatas.Add(new SongData("黒髪乱れし修羅となりて", Difficult.Another, 12, 3, 4));
            // One of the highest entries in the second run, with fourth value 14 and fifth value
            // 15. No record anywhere passes a fourth or fifth value above 15.
            AllSongDatas.Add(new SongData("灼熱Beach Side Bunny", Difficult.Another, 12, 14, 15));
            AllSongDatas.Add(new SongData("BLACK.by X-Cross Fade", Difficult.Another, 12, 12, 13));
            AllSongDatas.Add(new SongData("DIAVOLO", Difficult.Another, 12, 14, 13));
            AllSongDatas.Add(new SongData("F", Difficult.Another, 12, 3, 3));
            AllSongDatas.Add(new SongData("fffff", Difficult.Another, 12, 6, 8));
            AllSongDatas.Add(new SongData("HAERETICUS", Difficult.Another, 12, 12, 12));
            AllSongDatas.Add(new SongData("NNRT", Difficult.Another, 12, 7, 7));
            AllSongDatas.Add(new SongData("quaver♪", Difficult.Another, 12, 10, 9));
            AllSongDatas.Add(new SongData("Session 12 -Esther-", Difficult.Another, 12, 6, 2));
            AllSongDatas.Add(new SongData("Snake Stick",Difficult.Another, 12, 10, 13));
            AllSongDatas.Add(new SongData("The Limbo", Difficult.Another, 12, 11, 10));
            AllSongDatas.Add(new SongData("The Sampling Paradise", Difficult.Another, 12, 4, 5));
            AllSongDatas.Add(new SongData("Thunderbolt", Difficult.Another, 12, 5, 5));
            AllSongDatas.Add(new SongData("Todestrieb", Difficult.Another, 12, 4, 5));
            AllSongDatas.Add(new SongData("WONDER WALKER", Difficult.Another, 12, 8, 8));
            AllSongDatas.Add(new SongData("YAKSHA", Difficult.Another, 12, 11, 11));
            AllSongDatas.Add(new SongData("子供の落書き帳", Difficult.Another, 12, 8, 11));
            AllSongDatas.Add(new SongData("聖人の塔", Difficult.Another, 12, 5, 9));
            AllSongDatas.Add(new SongData("天空の夜明け",Difficult.Another, 12, 12, 12));
            AllSongDatas.Add(new SongData("恋する☆宇宙戦争っ!!",Difficult.Another, 12, 5, 7));
            AllSongDatas.Add(new SongData("Confiserie",Difficult.Another, 12, 15, 14));
            AllSongDatas.Add(new SongData("DAY DREAM",Difficult.Another, 12, 7, 11));
            AllSongDatas.Add(new SongData("Devilz Staircase",Difficult.Another, 12, 10, 10));
            AllSongDatas.Add(new SongData("Elemental Creation",Difficult.Another, 12, 14, 14));
            // Titles may mix letters from outside the Latin alphabet with letters that look Latin.
            // Two titles that look the same on screen can still differ in their characters, which
            // matters for exact comparison.
            AllSongDatas.Add(new SongData("EΛΠIΣ",Difficult.Another, 12, 3, 2));
            AllSongDatas.Add(new SongData("GAIA",Difficult.Another, 12, 6, 7));
            AllSongDatas.Add(new SongData("Hollywood Galaxy",Difficult.Another, 12, 11, 12));
            AllSongDatas.Add(new SongData("JOMANDA",Difficult.Another, 12, 11, 12));
            AllSongDatas.Add(new SongData("Liberation",Difficult.Another, 12, 3, 6));
            AllSongDatas.Add(new SongData("Little Star",Difficult.Another, 12, 3, 3));
            AllSongDatas.Add(new SongData("neu",Difficult.Another, 12, 11, 10));
            AllSongDatas.Add(new SongData("Plan 8",Difficult.Another, 12, 15, 14));
            AllSongDatas.Add(new SongData("Proof of the existence",Difficult.Another, 12, 10, 9));
            AllSongDatas.Add(new SongData("Sol Cosine Job 2",Difficult.Another, 12, 9, 8));
            AllSongDatas.Add(new SongData("STULTI",Difficult.Another, 12, 11, 11));
            AllSongDatas.Add(new SongData("SYNC-ANTHEM",Difficult.Another, 12, 10, 9));
            AllSongDatas.Add(new SongData("Thor's Hammer",Difficult.Another, 12, 13, 13));
            // This title and the next differ only by a suffix in parentheses, so a prefix or
            // substring search for the shorter title returns both records, while an exact
            // comparison returns one.
            AllSongDatas.Add(new SongData("Timepiece phase II (CN Ver.)",Difficult.Another, 12, 14, 14));
            AllSongDatas.Add(new SongData("Timepiece phase II",Difficult.Another, 12, 11, 10));
            AllSongDatas.Add(new SongData("True Blue",Difficult.Another, 12, 7, 6));
            AllSongDatas.Add(new SongData("Valanga",Difficult.Another, 12, 9, 11));
            AllSongDatas.Add(new SongData("Zirkfied",Difficult.Another, 12, 13, 13));
            // Decorative symbols and full-width parentheses are part of the stored title. Trimming
            // or normalising titles before comparing would change which records they match.
            AllSongDatas.Add(new SongData("†渚の小悪魔ラヴリィ～レイディオ†(IIDX EDIT)",Difficult.Another, 12, 10, 11));
            AllSongDatas.Add(new SongData("たまゆら",Difficult.Another, 12, 9, 9));
            AllSongDatas.Add(new SongData("アストライアの双皿",Difficult.Another, 12, 9, 9));
            AllSongDatas.Add(new SongData("トリカゴノ鳳凰",Difficult.Another, 12, 7, 8));
            // The heart symbol and the full-width tilde are kept in the title as written. Any
            // display or file encoding used for titles has to handle characters outside the basic
            // Latin range.
            AllSongDatas.Add(new SongData("キャトられ♡恋はモ～モク",Difficult.Another, 12, 11, 12));
            AllSongDatas.Add(new SongData("シュレーディンガーの猫",Difficult.Another, 12, 7, 8));
            AllSongDatas.Add(new SongData("音楽",Difficult.Another, 12, 12, 12));
            AllSongDatas.Add(new SongData("狂イ咲ケ焔ノ華",Difficult.Another, 12, 7, 8));
            AllSongDatas.Add(new SongData("即席！脳直★ミュージックシステム",Difficult.Another, 12, 6, 7));
            AllSongDatas.Add(new SongData("Adularia",Difficult.Another, 12, 7, 7));
            AllSongDatas.Add(new SongData("BLUE DRAGON(雷龍Remix IIDX)",Difficult.Another, 12, 9, 11));
            AllSongDatas.Add(new SongData("DARK LEGACY",Difficult.Another, 12, 6, 8));
            AllSongDatas.Add(new SongData("INSOMNIA",Difficult.Another, 12, 10, 12));
            AllSongDatas.Add(new SongData("IX",Difficult.Another, 12, 15, 14));
            AllSongDatas.Add(new SongData("Last Dance",Difficult.Another, 12, 7, 9));
            AllSongDatas.Add(new SongData("PUNISHER",Difficult.Another, 12, 5, 8));
            AllSongDatas.Add(new SongData("ra'am",Difficult.Another, 12, 9, 11));
            AllSongDatas.Add(new SongData("轟け！恋のビーンボール！！",Difficult.Another, 12, 8, 10));
            // The last Add in the constructor. Records appended after it come last in
            // AllSongDatas, behind every entry of both runs, because the list keeps insertion
            // order.
            AllSongDatas.Add(new SongData("旋律のドグマ ～Miserables～",Difficult.Another, 12, 7, 8));

        }
    }
}

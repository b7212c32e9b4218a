/*
 * Fills caller-supplied Hashtables with Japanese text, each entry keyed by the exact English text
 * it replaces: property descriptions, category names and general interface strings. Populate reads
 * the culture name from the current culture and passes it to PopulateForCulture, which does all
 * the work. Names beginning with "en" return at once, names beginning with "ja" add every entry,
 * and any other name adds nothing. The fourth table, others, is accepted but never written.
 */
using System.Collections;
using System;

namespace C1.Util.Localization {
    /// <summary>
    /// Provides the dictionary (only string) for the BaseLibrary-relateded localization.
    /// </summary>
    internal class JapaneseStrings {

        /// <summary>
        /// Uses CultureInfo.CurrentCulture rather than the UI culture, so a thread running under
        /// "ja-JP" fills the tables while one under "en-US" leaves them untouched. The tables are
        /// filled in place and nothing is returned.
        /// </summary>
        internal static void Populate(Hashtable descriptions, Hashtable categories, Hashtable strings, Hashtable others) {
            PopulateForCulture(descriptions, categories, strings, others, System.Globalization.CultureInfo.CurrentCulture.Name);
        }

        /// <summary>
        /// Matching is by prefix, so "ja", "ja-JP" and any other name starting with "ja" all
        /// produce the same entries. cultureName must not be null, since StartsWith is called on it
        /// directly. Hashtable.Add throws ArgumentException on a duplicate key, so the tables must
        /// not already hold any of these keys; calling this twice with the same tables for a
        /// Japanese culture fails on the first description.
        /// </summary>
        internal static void PopulateForCulture(Hashtable descriptions, Hashtable categories, Hashtable strings, Hashtable others,string cultureName) {
            // Every key is already the English text, so an English culture has nothing to add and
            // returns before the Japanese branch is checked.
            if(cultureName.StartsWith("en")) {return;}
            if(cultureName.StartsWith("ja")) {
                // Description keys are whole English sentences, so a lookup succeeds only if the
                // requesting text matches character for character, including spelling, punctuation
                // and capitalization. Editing either side alone breaks the pairing. The values are
                // Japanese renderings of the same descriptions.
                descriptions.Add("Gets or sets a value that determines whether child controls acts as triggers when the dialog window works in UpdatePanel mode.","UpdatePanelモードでダイアログウィンドウが表示されるとき、子コントロールがトリガーとして動作するかどうかを示します。");
                descriptions.Add("Gets or sets a value that determines whether to resize the panels automatically while the container's size change.","コンテナのサイズ変更時にパネルを自動的にサイズ変更するかどうかを示します。");
                descriptions.Add("Gets a SplitterBar object that defines the information for splitter bar.","分割バーの情報を定義する SplitterBar オブジェクトです。");
                descriptions.Add("Gets the SplitterPanel object that defines the information for top or left panel of splitter.","分割バーの上部または左部にある SplitterPanel オブジェクトです。");
                descriptions.Add("Gets the SplitterPanel object that defines the information for bottom or right panel of splitter.","分割バーの下部または右部にある SplitterPanel オブジェクトです。");
                descriptions.Add("Gets or sets the resize mode while dragging the splitter bar.","分割バーをドラッグしているときのサイズ変更モードを示します。");
                descriptions.Add("Gets or sets the movement span of incremental resizing.","サイズ変更モードが Incremental に設定されているときの移動範囲の値です。");
                descriptions.Add("Gets or sets the location of the splitter, in pixels, from the left or top edge of the splitter.","左端または上端からの分割バーの位置を示します。");
                descriptions.Add("Gets or sets a value indicating the horizontal or vertical orientation of the splitter panels.","分割パネルを水平、垂直どちらの方向に分割するかを示します。");
                descriptions.Add("The built-in skin name for the web control.","コントロールで使用する組み込みの分割イメージ名です。");
                descriptions.Add("Gets or sets the javascript function name that would be called at client side when start dragging the splitter.","分割バーのドラッグを開始するときにクライアント側で呼び出される Javascript 関数名です。");
                descriptions.Add("Gets or sets the javascript function name that would be called at client side when finish dragging the splitter.","分割バーのドラッグ終了後、クライアント側で呼び出される Javascript 関数名です。");
                descriptions.Add("Gets or sets the javascript function name that would be called at client side when dragging the splitter.","分割バーのドラッグ中にクライアント側で呼び出される Javascript 関数名です。");
                descriptions.Add("Gets or sets the javascript function name that would be called before panel1 is collapsed.","Panel1 が縮小される前にクライアント側で呼び出される Javascript 関数名です。");
                descriptions.Add("Gets or sets the javascript function name that would be called when panel1 is collapsed by clicking the collapse/expand image.","Panel1 が縮小されたときにクライアント側で呼び出される Javascript 関数名です。");
                descriptions.Add("Gets or sets the javascript function name that would be called before panel1 is expanded out."," Panel1 が展開される前にクライアント側で呼び出される Javascript 関数名です。");
                descriptions.Add("Gets or sets the javascript function name that would be called when panel1 is expanded out by clicking the collapse/expand image.","Panel1 が展開されたときにクライアント側で呼び出される Javascript 関数名です。");
                descriptions.Add("Gets or sets the width of the splitter bar in pixels.","分割バーの幅です。");
                descriptions.Add("Gets or sets the css class name for rendering the splitter bar.","分割バーに適用される CSS クラス名です。");
                descriptions.Add("Gets or sets the css class name for rendering the splitter bar while mouse is over it.","マウスポインタが分割バー上にあるときに適用される CSS クラス名です。");
                descriptions.Add("Gets or sets the css class name for rendering the splitter bar while it is collapsed.","縮小されたときの分割バーに適用される CSS クラス名です。");
                descriptions.Add("Gets or sets the css class name for rendering the splitter bar while it is beeing dragged.","ドラッグ中の分割バーに適用される CSS クラス名です。");
                descriptions.Add("Gets or sets the url of image that to collapse the splitter bar.","縮小されたときの分割バー上に表示されるイメージの URL です。");
                descriptions.Add("Gets or sets the url of image that to expand the splitter bar.","展開されたときの分割バー上に表示されるイメージの URL です。");
                descriptions.Add("Gets or sets the url of image that to collapse the splitter bar when mouse is over it.","縮小された分割バー上にマウスが置かれたときに表示されるイメージの URL です。");
                descriptions.Add("Gets or sets the url of image that to expand the splitter bar when mouse is over it.","展開された分割バー上にマウスが置かれたときに表示されるイメージの URL です。");
                descriptions.Add("Gets or sets the tooltip when mouse is over the splitter bar.","マウスポインタが分割バー上にあるときに表示されるツールヒントです。");
                descriptions.Add("Gets or sets the minimum distance in pixels when resizing the splitter.","分割パネルがサイズ変更されたときの最小サイズです。");
                descriptions.Add("Gets or sets the type of scroll bars to display for splitter panel.","分割パネルのスクロールバーの表示方法を示します。");
                descriptions.Add("Gets or sets the background color for splitter panel.","分割パネルの背景色です。");
                descriptions.Add("Gets or sets the background image url for splitter panel.","分割パネルの背景イメージの URL です。");
                descriptions.Add("Gets or sets a value determining whether splitter panel is collapsed or expanded.","分割パネルが縮小または展開されるかどうかを示します。");
                descriptions.Add("Gets or sets the css class name for splitter panel.","分割パネルに適用される CSS クラス名です。");

                // Category keys are short English group names. The set covers both general
                // categories and splitter-specific ones, and each key must appear only once in
                // this block.
                categories.Add("Appearance","外観");
                categories.Add("Behavior","動作");
                categories.Add("Data","データ");
                categories.Add("Display","表示");
                categories.Add("Printing","印刷");
                // Keys containing a slash or a space, such as this one, are matched as literal
                // strings and are never split.
                categories.Add("Panels/Bar","パネル/バー");
                categories.Add("Skin","スキン");
                categories.Add("Client Event","クライアント側イベント");

                // Interface strings cover property labels, About-box captions and evaluation
                // notices. Product names inside the keys are kept unchanged in the values, and
                // only the surrounding words are translated.
                strings.Add("Orientation","方向");
                strings.Add("Border Color","境界線の色");
                strings.Add("Built-in Splitter","組み込みの分割");
                strings.Add("About C1UpdateSplitter...","C1UpdateSplitter のバージョン情報");
                strings.Add("About C1WebSplitter...","C1WebSplitter のバージョン情報");
                strings.Add("VelteNor WebSplitter for ASP.NET (Evaluation Version).","VelteNor WebSplitter for ASP.NET (トライアル版).");
                strings.Add("VelteNor UpdateSplitter for ASP.NET (Evaluation Version).","VelteNor UpdateSplitter for ASP.NET (トライアル版).");
            }
        }
    }
}

# 代替部品を使うための環境(start.sh と test.sh が今のフォルダで読み込む)
# MONO_IOMAP: コードの "\" 区切りのパスを使えるようにする
# MONO_BROWSER_ENGINE: WebBrowser のエンジンに代替エンジン mono-webkit を使う
export MONO_IOMAP=all MONO_BROWSER_ENGINE=webkit
export XDG_RUNTIME_DIR="${XDG_RUNTIME_DIR:-/tmp/runtime-$(id -u)}"
mkdir -p "$XDG_RUNTIME_DIR" && chmod 700 "$XDG_RUNTIME_DIR"
# Windows の MS ゴシック(c:\windows\fonts\msgothic.ttc)の代わりに Debian の wqy-zenhei.ttc を今のフォルダに置く
# (MONO_IOMAP では File.Exists は "\" の名前のまま、FileStream は "/" 区切りのパスを開く)
font=/usr/share/fonts/truetype/wqy/wqy-zenhei.ttc
ln -sf "$font" 'c:\windows\fonts\msgothic.ttc'
mkdir -p c:/windows/fonts && ln -sf "$font" c:/windows/fonts/msgothic.ttc

# 代替部品を使うための環境(start.sh と test.sh が今のフォルダで読み込む)
# MONO_IOMAP: コードの "\" 区切りのパスを使えるようにする
# MONO_BROWSER_ENGINE: WebBrowser のエンジンに代替エンジン mono-webkit を使う
export MONO_IOMAP=all MONO_BROWSER_ENGINE=webkit
export XDG_RUNTIME_DIR="${XDG_RUNTIME_DIR:-/tmp/runtime-$(id -u)}"
mkdir -p "$XDG_RUNTIME_DIR" && chmod 700 "$XDG_RUNTIME_DIR"

#!/usr/bin/env bash
# 起動スクリプト (Windows のドライブの代わり)
#   ./start.sh            Renrano のメニューを起動
#   ./start.sh part       001 配送センター規模計算 を単独で起動
#   ./start.sh --new ...  実行フォルダーを作り直してから起動
#   ./start.sh --layout DIR   DIR/work に実行フォルダーを作るだけ (テスト用)
# 実行フォルダー run/work では、Tera計算Data/ の各ファイルがコードの開く名前そのまま
# (例: 「C:\Tera計算Data\SoftData\設定.xlsx」という 1 つのファイル名) で置かれる。
# 実行フォルダー/ の各ファイルは、プログラムフォルダー (Environment.CurrentDirectory & "\…") の名前で
# run/ に置かれる。*.accdb.sql は SQLite のデータベース (*.accdb) として読み込む。
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
run="$here/run"
prog=Renrano
new=0
while [ $# -gt 0 ]; do
  case "$1" in
    --new) new=1 ;;
    --layout) run="$2"; new=1; prog=; shift ;;
    part) prog=part ;;
    *) echo "usage: $0 [--new] [part] | --layout DIR" >&2; exit 2 ;;
  esac
  shift
done

layout() {
  local top="$1" work="$1/work" data='C:\Tera計算Data'
  rm -rf "$top"; mkdir -p "$work"
  mkdir -p "$work/$data"
  (cd "$here/Tera計算Data" && find . -mindepth 1 -type d | sed 's#^\./##') | while read -r d; do
    mkdir -p "$work/$data\\${d//\//\\}"
  done
  (cd "$here/Tera計算Data" && find . -type f | sed 's#^\./##') | while read -r f; do
    local name="$data\\${f//\//\\}"
    case "$f" in
      *.accdb.sql) { echo "BEGIN;"; cat "$here/Tera計算Data/$f"; echo "COMMIT;"; } | sqlite3 -cmd "PRAGMA user_version = 1;" "$work/${name%.sql}" ;;
      *) cp "$here/Tera計算Data/$f" "$work/$name" ;;
    esac
  done
  if [ -d "$here/実行フォルダー" ]; then
    (cd "$here/実行フォルダー" && find . -type f | sed 's#^\./##') | while read -r f; do
      cp "$here/実行フォルダー/$f" "$top/work\\${f//\//\\}"
    done
  fi
}

if [ -z "$prog" ]; then layout "$run"; exit 0; fi
[ -d "$run/work" ] && [ $new = 0 ] || layout "$run"
case "$prog" in
  Renrano) exe="$here/003_Renrano/src/bin/Debug/Renrano.exe" ;;
  part) exe="$here/001_part/src/bin/Debug/配送センター規模計算.exe" ;;
esac
[ -f "$exe" ] || dotnet build "$here/Tera計算.slnx" -v q
cd "$run/work"
exec mono "$exe"

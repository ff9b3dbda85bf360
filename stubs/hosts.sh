#!/usr/bin/env bash
# 代替ホストの起動。". stubs/hosts.sh" で読み込む（DISPLAY を渡すため）。二度読み込んでもよい。
#   PostgreSQL 15 … 本来の Oracle データベースの代わり。src/INI/初期設定.xml の Xmlオラクル の
#                    ポート・データベース・ユーザーで localhost に起動し、初回だけ db/schema.sql を入れる
#   CUPS + cups-pdf … 事務所のプリンターの代わり（印刷は cups-pdf の出力フォルダに PDF で残る）
#   Xvfb + openbox  … 画面が無い時の X ディスプレイと、デスクトップと同じウィンドウマネージャー
#   stubs/fonts.conf … Windows のフォント MS UI Gothic の代わり（FONTCONFIG_FILE）
_top=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
_conn=$(grep -ao 'Host=[^<]*' "$_top/src/INI/初期設定.xml")          # INI は Shift_JIS
_port=$(sed 's/.*Port=\([0-9]*\).*/\1/' <<<"$_conn")
_db=$(sed 's/.*Database=\([^;]*\).*/\1/' <<<"$_conn")
_user=$(sed 's/.*Username=\([^;]*\).*/\1/' <<<"$_conn")
_pass=$(sed 's/.*Password=\([^;]*\).*/\1/' <<<"$_conn")
_pgbin=/usr/lib/postgresql/15/bin
_pgdata=/tmp/mt2181-hosts/pgdata

mkdir -p /tmp/mt2181-hosts && chmod 755 /tmp/mt2181-hosts
if [ ! -s "$_pgdata/PG_VERSION" ]; then
    install -d -o postgres -g postgres -m 700 "$_pgdata"
    runuser -u postgres -- "$_pgbin/initdb" -D "$_pgdata" -A trust -E UTF8 --locale=C.UTF-8 >/dev/null
fi
if ! runuser -u postgres -- "$_pgbin/pg_ctl" -D "$_pgdata" status >/dev/null 2>&1; then
    runuser -u postgres -- "$_pgbin/pg_ctl" -D "$_pgdata" -l "$_pgdata/postgres.log" -w \
        -o "-p $_port -c listen_addresses=localhost -k /tmp" start >/dev/null
fi
_psql() { psql -X -q -h localhost -p "$_port" -v ON_ERROR_STOP=1 "$@"; }
if [ -z "$(_psql -U postgres -d postgres -tAc "SELECT 1 FROM pg_database WHERE datname = '$_db'")" ]; then
    _psql -U postgres -d postgres -c "CREATE ROLE $_user LOGIN PASSWORD '$_pass'" \
        -c "CREATE DATABASE $_db OWNER $_user"
    _psql -U "$_user" -d "$_db" -f "$_top/db/schema.sql"
fi

# CUPS と cups-pdf（通常使うプリンター PDF）
if ! pgrep -x cupsd >/dev/null; then
    cupsd
    sleep 1
fi
if ! lpstat -p PDF >/dev/null 2>&1; then
    lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
fi
lpadmin -d PDF

# MS UI Gothic → IPAGothic
export FONTCONFIG_FILE="$_top/stubs/fonts.conf"

# Xvfb と openbox（Xvfb を起動した時だけ）
if [ -z "${DISPLAY:-}" ]; then
    if ! pgrep -f "Xvfb :99" >/dev/null; then
        Xvfb :99 -screen 0 1920x1200x24 -nolisten tcp >/tmp/mt2181-hosts/xvfb.log 2>&1 &
        sleep 2
        DISPLAY=:99 openbox >/tmp/mt2181-hosts/openbox.log 2>&1 &
        sleep 1
    fi
    export DISPLAY=:99
fi

# Sourced by start.sh and tests/run: builds the native stand-ins, starts the download-server
# stand-in and points the program at them. Everything it starts is stopped when the shell exits.
stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
mkdir -p "$stubs/bin" "$stubs/www/down"
for dll in kernel32 user32; do
    gcc -shared -fPIC -o "$stubs/bin/lib$dll.so" "$stubs/$dll.c" || return 1
done
# The program's own font is not to be had: a Debian font stands in for it. (Its family is not
# "sheguifont", so Form1 keeps its designer font: libgdiplus 6.1 cannot measure a font of a
# private collection's family, and painting one would end the program.)
cp /usr/share/fonts/truetype/dejavu/DejaVuSans.ttf "$stubs/www/down/sheguifont.ttf" || return 1
dotnet build "$stubs/server/server.vbproj" -o "$stubs/bin/server" -v q -nologo > /dev/null || return 1
port=${SHEGUI_PORT:-8741}
mono "$stubs/bin/server/server.exe" "$port" "$stubs/www" > "$stubs/bin/server.log" 2>&1 &
server_pid=$!
trap 'kill $server_pid 2> /dev/null' EXIT
export LANG=zh_CN.GBK
export LD_LIBRARY_PATH="$stubs/bin${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
export http_proxy="http://127.0.0.1:$port" no_proxy=
export BROWSER="$stubs/browser"
export SHEGUI_OPENED=${SHEGUI_OPENED:-$stubs/bin/opened.txt}
sleep 1

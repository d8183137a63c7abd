#!/usr/bin/env bash
# Starts the program here: builds it, serves stubs/www on 127.0.0.1:8765 as the update server,
# points this user's u_ver setting at it (stubs/user.config; Mono reads user-scoped values only
# from the user's settings file and drops u_ver from it on save, so it is put back each start),
# and runs the program with the explorer stand-in on PATH. The server stops with the program.
set -euo pipefail
top=$(cd "$(dirname "$0")" && pwd)
dotnet build "$top/src/App.vbproj" -nologo -v q -clp:ErrorsOnly
run="$top/src/bin/Debug/net48"
settings="$HOME/.local/share/App/App.exe_Url_$(printf 'file://%s' "$run/App.exe" | sha1sum | cut -c1-40)/user.config"
python3 - "$settings" "$top/stubs/user.config" <<'PY'
import os, re, shutil, sys
path, seed = sys.argv[1:]
if not os.path.exists(path):
    os.makedirs(os.path.dirname(path), exist_ok=True)
    shutil.copy(seed, path)
local = re.search(r'<setting name="u_ver".*?</setting>', open(seed).read(), re.S).group(0)
text = re.sub(r'\s*<setting name="u_ver".*?</setting>', '', open(path).read(), flags=re.S)
open(path, 'w').write(text.replace('</My.MySettings>', local + '\n</My.MySettings>', 1))
PY
python3 -m http.server 8765 --bind 127.0.0.1 --directory "$top/stubs/www" &
server=$!
trap 'kill $server' EXIT
cd "$run"
display=(); [ -n "${DISPLAY:-}" ] || display=(xvfb-run -a)
MONO_IOMAP=all PATH="$top/stubs:$PATH" "${display[@]}" mono App.exe

#!/usr/bin/env bash
# Stand-in for the C: drive of Windows, on which the menu and the suite live: here C:\ is this machine's root.
# Links /c: and /C: to / and /PowerDialer to /powerdialer, puts the program's data files into /powerdialer/bin and
# the stand-ins of this folder at the paths that the menu starts, serves the update server's stand-in on 127.0.0.1
# through http_proxy, then runs the command given to it (by default the built menu under mono) from / with
# MONO_IOMAP=all. Needs root. Launches are logged in /powerdialer/launch.log.
set -e
here=$(cd "$(dirname "$0")" && pwd)
root=$(dirname "$here")
ln -sfn / /c:
ln -sfn / /C:
mkdir -p /powerdialer/bin /powerdialer/apps /powerdialer/messages /Windows/System32
ln -sfn /powerdialer /PowerDialer
cp "$root/src/crmlist.txt" "$root/src/emaillist.txt" /powerdialer/bin/
for app in vpd vpdn vpdr dlb plm cc drb reportLight recmsg dolphinupdate convert5_6; do
  ln -sf "$here/launched" "/powerdialer/apps/$app.exe"
done
ln -sf "$here/launched" /powerdialer/CricketDialer.exe
ln -sf "$here/launched" /powerdialer/bin/pingtest.exe
for tool in rundll32.exe RunDll32.exe explorer.exe xdg-open UserAccountControlSettings.exe; do
  ln -sf "$here/launched" "/Windows/System32/$tool"
done
port=${UPDATE_PORT:-8731}
python3 "$here/update-server.py" "$port" &
server=$!
trap 'kill $server' EXIT
export PATH=/Windows/System32:$PATH MONO_IOMAP=all http_proxy=http://127.0.0.1:$port
[ $# -gt 0 ] || set -- mono "$root/src/bin/Debug/net48/MainMenu.exe"
cd /
"$@"

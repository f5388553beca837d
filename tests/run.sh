#!/usr/bin/env bash
# Installs what the tests need (as root, on Debian), builds, and runs the tests under Mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")/.."
if ! command -v mono >/dev/null || ! command -v xvfb-run >/dev/null || ! /usr/bin/python3 -c 'import pyftpdlib' 2>/dev/null; then
    apt-get update
    DEBIAN_FRONTEND=noninteractive apt-get install -y mono-complete xvfb xauth python3-pyftpdlib
fi
# The update server's fixed host name points at the stand-in the tests start on this machine.
grep -q ' updates.example$' /etc/hosts || echo '127.0.0.1 updates.example' >> /etc/hosts
# That stand-in answers HTTPS with a certificate for the name, which this machine (and Mono's store with it) trusts.
if [ ! -f /usr/local/share/ca-certificates/updates.example.crt ]; then
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=updates.example -addext subjectAltName=DNS:updates.example \
        -keyout /etc/ssl/private/updates.example.key -out /usr/local/share/ca-certificates/updates.example.crt
    update-ca-certificates
fi
dotnet build tests/Tests.vbproj
packages=$(dotnet nuget locals global-packages --list | sed 's/^global-packages: //')
xvfb-run -a env MONO_IOMAP=all mono "$packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe" \
    tests/bin/Debug/net48/Tests.dll -parallel none

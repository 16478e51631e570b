#!/bin/bash
# Starts (or stops) the SMTP server stand-in for the mail hosts the code names. Run as root.
#   bash stubs/Smtp/start.sh <mail folder>   points those hosts at 127.0.0.1 (/etc/hosts), creates a
#                                            certificate for them if missing and makes it trusted
#                                            (system CA store and Mono's), builds the server and
#                                            starts it on port 587 in the background; each message
#                                            received becomes a .eml file in <mail folder>.
#   bash stubs/Smtp/start.sh stop            stops the server this script started.
# State (certificates, the built server, its pid and log): $SMTP_STANDIN_STATE, default
# /var/tmp/inventory-smtp-standin.
set -e
here=$(cd "$(dirname "$0")" && pwd)
state=${SMTP_STANDIN_STATE:-/var/tmp/inventory-smtp-standin}
mkdir -p "$state"

stop() {
    if [ -f "$state/smtp.pid" ]; then
        kill "$(cat "$state/smtp.pid")" 2>/dev/null || true
        rm -f "$state/smtp.pid"
    fi
}

if [ "$1" = "stop" ]; then stop; exit 0; fi
if [ -z "$1" ]; then echo "usage: $0 <mail folder> | stop" >&2; exit 2; fi
if [ "$(id -u)" != 0 ]; then echo "$0: run as root (it edits /etc/hosts and the trusted certificates)" >&2; exit 1; fi
mkdir -p "$1"
mail=$(cd "$1" && pwd)

# The host names the code's SmtpClient calls use, from the code itself.
hosts=$(grep -rhoE '\.Host = "[^"]+"' "$here/../../src" | sed -E 's/.*"([^"]+)"/\1/' | sort -u)
for h in $hosts; do
    grep -qE "^127\.0\.0\.1[[:space:]].*[[:space:]]$h([[:space:]]|\$)" /etc/hosts || echo "127.0.0.1 $h # SMTP stand-in" >> /etc/hosts
done

# A CA and a server certificate for those names (made again when the names change); the CA is
# made trusted.
if [ ! -f "$state/server.pfx" ] || [ "$(cat "$state/hosts" 2>/dev/null)" != "$hosts" ]; then
    san=$(for h in $hosts localhost; do printf 'DNS:%s,' "$h"; done)IP:127.0.0.1
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=Inventory Manager SMTP stand-in CA" \
        -keyout "$state/ca.key" -out "$state/ca.pem" 2>/dev/null
    openssl req -newkey rsa:2048 -nodes -subj "/CN=SMTP stand-in" \
        -keyout "$state/server.key" -out "$state/server.csr" 2>/dev/null
    printf 'subjectAltName=%s\nextendedKeyUsage=serverAuth\n' "$san" > "$state/server.ext"
    openssl x509 -req -in "$state/server.csr" -CA "$state/ca.pem" -CAkey "$state/ca.key" -CAcreateserial \
        -days 3650 -extfile "$state/server.ext" -out "$state/server.pem" 2>/dev/null
    # Mono reads PKCS#12 made with the older algorithms.
    openssl pkcs12 -export -inkey "$state/server.key" -in "$state/server.pem" -passout pass: \
        -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1 -out "$state/server.pfx"
    echo "$hosts" > "$state/hosts"
fi
if ! cmp -s "$state/ca.pem" /usr/local/share/ca-certificates/inventory-smtp-standin.crt; then
    cp "$state/ca.pem" /usr/local/share/ca-certificates/inventory-smtp-standin.crt
    update-ca-certificates >/dev/null 2>&1
    cert-sync --quiet /etc/ssl/certs/ca-certificates.crt >/dev/null
fi

# The server, built once into the state folder.
exe="$state/bin/SmtpServer.exe"
if [ ! -f "$exe" ] || [ "$here/SmtpServer.vb" -nt "$exe" ]; then
    BUILDROOT="${BUILDROOT:-$state/build}" dotnet build "$here/Smtp.vbproj" -nologo -v q -o "$state/bin" >"$state/build.log" 2>&1 || { cat "$state/build.log" >&2; exit 1; }
fi

stop
nohup mono "$exe" "$mail" 587 "$state/server.pfx" >"$state/smtp.log" 2>&1 &
echo $! > "$state/smtp.pid"
for i in $(seq 50); do
    (exec 3<>/dev/tcp/127.0.0.1/587) 2>/dev/null && exit 0
    sleep 0.2
done
echo "SMTP stand-in did not start; see $state/smtp.log" >&2
exit 1

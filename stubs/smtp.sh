#!/usr/bin/env bash
# Starts or stops the SMTP stand-in (stubs/SmtpStub) on 127.0.0.1:587; mail lands in stubs/mail/.
# "start" makes a CA and a certificate for "localhost" once, and trusts the CA in Mono's user store.
set -e
cd "$(dirname "$0")"
stop() {
    [ -f smtp.pid ] && kill "$(cat smtp.pid)" 2>/dev/null || true
    rm -f smtp.pid
    for i in $(seq 50); do (echo -n > /dev/tcp/127.0.0.1/587) 2>/dev/null || return 0; sleep 0.2; done
}
case "$1" in
start)
    stop
    (echo -n > /dev/tcp/127.0.0.1/587) 2>/dev/null && { echo "127.0.0.1:587 is in use" >&2; exit 1; }
    if [ ! -f smtp.pfx ]; then
        openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=Hydrau stand-in CA $(date +%s)" -keyout ca.key -out ca.pem 2>/dev/null
        openssl req -newkey rsa:2048 -nodes -subj "/CN=localhost" -keyout smtp.key -out smtp.csr 2>/dev/null
        printf 'subjectAltName=DNS:localhost\nbasicConstraints=CA:FALSE\nextendedKeyUsage=serverAuth\n' > smtp.ext
        openssl x509 -req -in smtp.csr -CA ca.pem -CAkey ca.key -CAcreateserial -days 3650 -extfile smtp.ext -out smtp.pem 2>/dev/null
        openssl pkcs12 -export -in smtp.pem -inkey smtp.key -out smtp.pfx -passout pass: -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1
        rm -f smtp.csr smtp.ext ca.srl
    fi
    # On every start: cert-sync makes the user store hold just this list, so another checkout's CA may have replaced ours.
    cert-sync --user ca.pem >/dev/null
    dotnet build SmtpStub -o SmtpStub/bin/out -v q -nologo >/dev/null
    mono SmtpStub/bin/out/SmtpStub.exe smtp.pfx mail > smtp.log 2>&1 &
    echo $! > smtp.pid
    for i in $(seq 50); do (echo -n > /dev/tcp/127.0.0.1/587) 2>/dev/null && exit 0; sleep 0.2; done
    echo "SMTP stand-in did not start" >&2; cat smtp.log >&2; exit 1 ;;
stop)
    stop ;;
*)
    echo "usage: $0 start|stop" >&2; exit 2 ;;
esac

SELECT konto, nazwa_konta, miejscowosc, adres, nip FROM dbo.konta ORDER BY konto

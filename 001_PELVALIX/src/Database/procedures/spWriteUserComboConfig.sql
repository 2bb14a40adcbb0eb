-- params: @uzivatel, @form, @combo_name, @activefilterstring, @filtr
IF EXISTS (SELECT ID FROM UZIVATEL_COMBO WHERE UZIVATEL = @uzivatel AND FORM = @form AND COMBO_NAME = @combo_name)
BEGIN
  UPDATE UZIVATEL_COMBO SET ACTIVEFILTERSTRING = ISNULL(@activefilterstring, ''), FILTR = ISNULL(@filtr, '')
  WHERE UZIVATEL = @uzivatel AND FORM = @form AND COMBO_NAME = @combo_name
END
ELSE
BEGIN
  INSERT INTO UZIVATEL_COMBO (UZIVATEL, FORM, COMBO_NAME, FILTR, ACTIVEFILTERSTRING)
  VALUES (@uzivatel, @form, @combo_name, ISNULL(@filtr, ''), ISNULL(@activefilterstring, ''))
END
